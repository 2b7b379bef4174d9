<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmHistorical_process_data
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RangeControlRange1 As DevExpress.XtraEditors.RangeControlRange = New DevExpress.XtraEditors.RangeControlRange()
        Dim SwiftPlotDiagram1 As DevExpress.XtraCharts.SwiftPlotDiagram = New DevExpress.XtraCharts.SwiftPlotDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SwiftPlotSeriesView1 As DevExpress.XtraCharts.SwiftPlotSeriesView = New DevExpress.XtraCharts.SwiftPlotSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SwiftPlotSeriesView2 As DevExpress.XtraCharts.SwiftPlotSeriesView = New DevExpress.XtraCharts.SwiftPlotSeriesView()
        Dim SwiftPlotSeriesView3 As DevExpress.XtraCharts.SwiftPlotSeriesView = New DevExpress.XtraCharts.SwiftPlotSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHistorical_process_data))
        Me.rcRange_control = New DevExpress.XtraEditors.RangeControl()
        Me.grfHistorical_process_data_graph = New DevExpress.XtraCharts.ChartControl()
        Me.tabpGrid = New System.Windows.Forms.TabPage()
        Me.btnProcess_details_grid_cancel = New System.Windows.Forms.Button()
        Me.btnExport_grid = New System.Windows.Forms.Button()
        Me.dgcHistorical_process_data_grid = New DevExpress.XtraGrid.GridControl()
        Me.dgvHistorical_process_data_view = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabpGrid_Graph = New System.Windows.Forms.TabControl()
        Me.tabpGraph = New System.Windows.Forms.TabPage()
        Me.btnUpdate_layout = New System.Windows.Forms.Button()
        Me.btnLoad_layout = New System.Windows.Forms.Button()
        Me.cbxLayouts = New System.Windows.Forms.ComboBox()
        Me.btnSave_layout = New System.Windows.Forms.Button()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.scSplit_panel = New System.Windows.Forms.SplitContainer()
        Me.btnAdjust_zoom = New System.Windows.Forms.Button()
        Me.btnReset_range = New System.Windows.Forms.Button()
        Me.cmbProcess_value = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMax_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblMin_value = New DevExpress.XtraEditors.LabelControl()
        Me.seMax_value = New DevExpress.XtraEditors.SpinEdit()
        Me.seMin_value = New DevExpress.XtraEditors.SpinEdit()
        Me.lblStop_time_date = New System.Windows.Forms.Label()
        Me.lblStart_time_date = New System.Windows.Forms.Label()
        Me.lblStop_time_text = New System.Windows.Forms.Label()
        Me.lblStart_time_text = New System.Windows.Forms.Label()
        Me.pnlCurrent_value_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCancel_chart = New System.Windows.Forms.Button()
        Me.btnChart_wizard = New System.Windows.Forms.Button()
        Me.btnExport_chart = New System.Windows.Forms.Button()
        Me.ChartControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.timRecalculate_average = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.rcRange_control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grfHistorical_process_data_graph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SwiftPlotDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SwiftPlotSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SwiftPlotSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SwiftPlotSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpGrid.SuspendLayout()
        CType(Me.dgcHistorical_process_data_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHistorical_process_data_view, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpGrid_Graph.SuspendLayout()
        Me.tabpGraph.SuspendLayout()
        CType(Me.scSplit_panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplit_panel.Panel1.SuspendLayout()
        Me.scSplit_panel.Panel2.SuspendLayout()
        Me.scSplit_panel.SuspendLayout()
        CType(Me.cmbProcess_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMax_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMin_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rcRange_control
        '
        Me.rcRange_control.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rcRange_control.Client = Me.grfHistorical_process_data_graph
        Me.rcRange_control.Location = New System.Drawing.Point(4, 3)
        Me.rcRange_control.Name = "rcRange_control"
        RangeControlRange1.Maximum = New Date(2022, 8, 10, 14, 24, 0, 0)
        RangeControlRange1.Minimum = New Date(2022, 7, 31, 9, 36, 0, 0)
        RangeControlRange1.Owner = Me.rcRange_control
        Me.rcRange_control.SelectedRange = RangeControlRange1
        Me.rcRange_control.ShowLabels = False
        Me.rcRange_control.Size = New System.Drawing.Size(831, 86)
        Me.rcRange_control.TabIndex = 1
        Me.rcRange_control.Text = " "
        '
        'grfHistorical_process_data_graph
        '
        Me.grfHistorical_process_data_graph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grfHistorical_process_data_graph.AppearanceNameSerializable = "Terracotta Pie"
        Me.grfHistorical_process_data_graph.AutoLayout = False
        Me.grfHistorical_process_data_graph.Cursor = System.Windows.Forms.Cursors.Default
        SwiftPlotDiagram1.AxisX.GridLines.Visible = True
        SwiftPlotDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        SwiftPlotDiagram1.AxisX.VisualRange.Auto = False
        SwiftPlotDiagram1.AxisX.VisualRange.MaxValueSerializable = "08/10/2022 14:24:00.000"
        SwiftPlotDiagram1.AxisX.VisualRange.MinValueSerializable = "07/31/2022 09:36:00.000"
        SwiftPlotDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        SwiftPlotDiagram1.AxisY.WholeRange.AlwaysShowZeroLevel = False
        SwiftPlotDiagram1.RangeControlDateTimeGridOptions.GridAlignment = DevExpress.XtraCharts.DateTimeGridAlignment.Hour
        SwiftPlotDiagram1.RangeControlDateTimeGridOptions.GridMode = DevExpress.XtraCharts.ChartRangeControlClientGridMode.Manual
        SwiftPlotDiagram1.RangeControlDateTimeGridOptions.SnapAlignment = DevExpress.XtraCharts.DateTimeGridAlignment.Minute
        SwiftPlotDiagram1.RangeControlDateTimeGridOptions.SnapMode = DevExpress.XtraCharts.ChartRangeControlClientSnapMode.Manual
        Me.grfHistorical_process_data_graph.Diagram = SwiftPlotDiagram1
        Me.grfHistorical_process_data_graph.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Me.grfHistorical_process_data_graph.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Me.grfHistorical_process_data_graph.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.grfHistorical_process_data_graph.Legend.Name = "Default Legend"
        Me.grfHistorical_process_data_graph.Location = New System.Drawing.Point(6, 96)
        Me.grfHistorical_process_data_graph.Name = "grfHistorical_process_data_graph"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series1.Name = "Series 1"
        Series1.View = SwiftPlotSeriesView1
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series2.Name = "Series 2"
        Series2.View = SwiftPlotSeriesView2
        Me.grfHistorical_process_data_graph.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.grfHistorical_process_data_graph.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Me.grfHistorical_process_data_graph.SeriesTemplate.View = SwiftPlotSeriesView3
        Me.grfHistorical_process_data_graph.Size = New System.Drawing.Size(831, 420)
        Me.grfHistorical_process_data_graph.TabIndex = 0
        Me.grfHistorical_process_data_graph.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.[True]
        Me.grfHistorical_process_data_graph.ToolTipOptions.ShowForSeries = True
        '
        'tabpGrid
        '
        Me.tabpGrid.Controls.Add(Me.btnProcess_details_grid_cancel)
        Me.tabpGrid.Controls.Add(Me.btnExport_grid)
        Me.tabpGrid.Controls.Add(Me.dgcHistorical_process_data_grid)
        Me.tabpGrid.Location = New System.Drawing.Point(4, 22)
        Me.tabpGrid.Name = "tabpGrid"
        Me.tabpGrid.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpGrid.Size = New System.Drawing.Size(1149, 562)
        Me.tabpGrid.TabIndex = 0
        Me.tabpGrid.Text = "Grid"
        Me.tabpGrid.UseVisualStyleBackColor = True
        '
        'btnProcess_details_grid_cancel
        '
        Me.btnProcess_details_grid_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_details_grid_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess_details_grid_cancel.Location = New System.Drawing.Point(1047, 533)
        Me.btnProcess_details_grid_cancel.Name = "btnProcess_details_grid_cancel"
        Me.btnProcess_details_grid_cancel.Size = New System.Drawing.Size(94, 23)
        Me.btnProcess_details_grid_cancel.TabIndex = 203
        Me.btnProcess_details_grid_cancel.Text = "Cancel"
        Me.btnProcess_details_grid_cancel.UseVisualStyleBackColor = True
        '
        'btnExport_grid
        '
        Me.btnExport_grid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport_grid.Location = New System.Drawing.Point(951, 533)
        Me.btnExport_grid.Name = "btnExport_grid"
        Me.btnExport_grid.Size = New System.Drawing.Size(90, 23)
        Me.btnExport_grid.TabIndex = 1
        Me.btnExport_grid.Text = "Save as"
        Me.btnExport_grid.UseVisualStyleBackColor = True
        '
        'dgcHistorical_process_data_grid
        '
        Me.dgcHistorical_process_data_grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgcHistorical_process_data_grid.Location = New System.Drawing.Point(3, 3)
        Me.dgcHistorical_process_data_grid.MainView = Me.dgvHistorical_process_data_view
        Me.dgcHistorical_process_data_grid.Name = "dgcHistorical_process_data_grid"
        Me.dgcHistorical_process_data_grid.Size = New System.Drawing.Size(1143, 556)
        Me.dgcHistorical_process_data_grid.TabIndex = 0
        Me.dgcHistorical_process_data_grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvHistorical_process_data_view})
        '
        'dgvHistorical_process_data_view
        '
        Me.dgvHistorical_process_data_view.GridControl = Me.dgcHistorical_process_data_grid
        Me.dgvHistorical_process_data_view.Name = "dgvHistorical_process_data_view"
        Me.dgvHistorical_process_data_view.OptionsView.ShowGroupPanel = False
        '
        'tabpGrid_Graph
        '
        Me.tabpGrid_Graph.Controls.Add(Me.tabpGrid)
        Me.tabpGrid_Graph.Controls.Add(Me.tabpGraph)
        Me.tabpGrid_Graph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpGrid_Graph.Location = New System.Drawing.Point(0, 0)
        Me.tabpGrid_Graph.Name = "tabpGrid_Graph"
        Me.tabpGrid_Graph.SelectedIndex = 0
        Me.tabpGrid_Graph.Size = New System.Drawing.Size(1157, 588)
        Me.tabpGrid_Graph.TabIndex = 5
        '
        'tabpGraph
        '
        Me.tabpGraph.Controls.Add(Me.btnUpdate_layout)
        Me.tabpGraph.Controls.Add(Me.btnLoad_layout)
        Me.tabpGraph.Controls.Add(Me.cbxLayouts)
        Me.tabpGraph.Controls.Add(Me.btnSave_layout)
        Me.tabpGraph.Controls.Add(Me.btnSettings)
        Me.tabpGraph.Controls.Add(Me.scSplit_panel)
        Me.tabpGraph.Controls.Add(Me.lblStop_time_date)
        Me.tabpGraph.Controls.Add(Me.lblStart_time_date)
        Me.tabpGraph.Controls.Add(Me.lblStop_time_text)
        Me.tabpGraph.Controls.Add(Me.lblStart_time_text)
        Me.tabpGraph.Controls.Add(Me.pnlCurrent_value_panel)
        Me.tabpGraph.Controls.Add(Me.btnCancel_chart)
        Me.tabpGraph.Controls.Add(Me.btnChart_wizard)
        Me.tabpGraph.Controls.Add(Me.btnExport_chart)
        Me.tabpGraph.Location = New System.Drawing.Point(4, 22)
        Me.tabpGraph.Name = "tabpGraph"
        Me.tabpGraph.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpGraph.Size = New System.Drawing.Size(1149, 562)
        Me.tabpGraph.TabIndex = 2
        Me.tabpGraph.Text = "Graph"
        Me.tabpGraph.UseVisualStyleBackColor = True
        '
        'btnUpdate_layout
        '
        Me.btnUpdate_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_layout.Enabled = False
        Me.btnUpdate_layout.Location = New System.Drawing.Point(635, 533)
        Me.btnUpdate_layout.Name = "btnUpdate_layout"
        Me.btnUpdate_layout.Size = New System.Drawing.Size(100, 23)
        Me.btnUpdate_layout.TabIndex = 217
        Me.btnUpdate_layout.Text = "Update layout"
        Me.btnUpdate_layout.UseVisualStyleBackColor = True
        Me.btnUpdate_layout.Visible = False
        '
        'btnLoad_layout
        '
        Me.btnLoad_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoad_layout.Enabled = False
        Me.btnLoad_layout.Location = New System.Drawing.Point(544, 533)
        Me.btnLoad_layout.Name = "btnLoad_layout"
        Me.btnLoad_layout.Size = New System.Drawing.Size(85, 23)
        Me.btnLoad_layout.TabIndex = 216
        Me.btnLoad_layout.Text = "Load layout"
        Me.btnLoad_layout.UseVisualStyleBackColor = True
        Me.btnLoad_layout.Visible = False
        '
        'cbxLayouts
        '
        Me.cbxLayouts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxLayouts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLayouts.Enabled = False
        Me.cbxLayouts.FormattingEnabled = True
        Me.cbxLayouts.Location = New System.Drawing.Point(324, 535)
        Me.cbxLayouts.Name = "cbxLayouts"
        Me.cbxLayouts.Size = New System.Drawing.Size(214, 21)
        Me.cbxLayouts.TabIndex = 215
        Me.cbxLayouts.Visible = False
        '
        'btnSave_layout
        '
        Me.btnSave_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave_layout.Enabled = False
        Me.btnSave_layout.Location = New System.Drawing.Point(741, 533)
        Me.btnSave_layout.Name = "btnSave_layout"
        Me.btnSave_layout.Size = New System.Drawing.Size(85, 23)
        Me.btnSave_layout.TabIndex = 214
        Me.btnSave_layout.Text = "Save layout"
        Me.btnSave_layout.UseVisualStyleBackColor = True
        Me.btnSave_layout.Visible = False
        '
        'btnSettings
        '
        Me.btnSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSettings.Location = New System.Drawing.Point(32, 533)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(99, 23)
        Me.btnSettings.TabIndex = 213
        Me.btnSettings.Text = "show settings"
        Me.btnSettings.UseVisualStyleBackColor = True
        Me.btnSettings.Visible = False
        '
        'scSplit_panel
        '
        Me.scSplit_panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scSplit_panel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.scSplit_panel.IsSplitterFixed = True
        Me.scSplit_panel.Location = New System.Drawing.Point(3, 6)
        Me.scSplit_panel.Name = "scSplit_panel"
        '
        'scSplit_panel.Panel1
        '
        Me.scSplit_panel.Panel1.Controls.Add(Me.btnAdjust_zoom)
        Me.scSplit_panel.Panel1.Controls.Add(Me.btnReset_range)
        Me.scSplit_panel.Panel1.Controls.Add(Me.cmbProcess_value)
        Me.scSplit_panel.Panel1.Controls.Add(Me.lblMax_value)
        Me.scSplit_panel.Panel1.Controls.Add(Me.lblMin_value)
        Me.scSplit_panel.Panel1.Controls.Add(Me.seMax_value)
        Me.scSplit_panel.Panel1.Controls.Add(Me.seMin_value)
        '
        'scSplit_panel.Panel2
        '
        Me.scSplit_panel.Panel2.Controls.Add(Me.rcRange_control)
        Me.scSplit_panel.Panel2.Controls.Add(Me.grfHistorical_process_data_graph)
        Me.scSplit_panel.Size = New System.Drawing.Size(982, 519)
        Me.scSplit_panel.SplitterDistance = 140
        Me.scSplit_panel.TabIndex = 212
        '
        'btnAdjust_zoom
        '
        Me.btnAdjust_zoom.Location = New System.Drawing.Point(16, 86)
        Me.btnAdjust_zoom.Name = "btnAdjust_zoom"
        Me.btnAdjust_zoom.Size = New System.Drawing.Size(112, 23)
        Me.btnAdjust_zoom.TabIndex = 215
        Me.btnAdjust_zoom.Text = "adjust zoom"
        Me.btnAdjust_zoom.UseVisualStyleBackColor = True
        '
        'btnReset_range
        '
        Me.btnReset_range.Location = New System.Drawing.Point(16, 115)
        Me.btnReset_range.Name = "btnReset_range"
        Me.btnReset_range.Size = New System.Drawing.Size(112, 23)
        Me.btnReset_range.TabIndex = 214
        Me.btnReset_range.Text = "reset range"
        Me.btnReset_range.UseVisualStyleBackColor = True
        '
        'cmbProcess_value
        '
        Me.cmbProcess_value.Location = New System.Drawing.Point(16, 8)
        Me.cmbProcess_value.Name = "cmbProcess_value"
        Me.cmbProcess_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProcess_value.Size = New System.Drawing.Size(112, 20)
        Me.cmbProcess_value.TabIndex = 4
        '
        'lblMax_value
        '
        Me.lblMax_value.Location = New System.Drawing.Point(16, 37)
        Me.lblMax_value.Name = "lblMax_value"
        Me.lblMax_value.Size = New System.Drawing.Size(20, 13)
        Me.lblMax_value.TabIndex = 3
        Me.lblMax_value.Text = "Max"
        '
        'lblMin_value
        '
        Me.lblMin_value.Location = New System.Drawing.Point(16, 63)
        Me.lblMin_value.Name = "lblMin_value"
        Me.lblMin_value.Size = New System.Drawing.Size(16, 13)
        Me.lblMin_value.TabIndex = 2
        Me.lblMin_value.Text = "Min"
        '
        'seMax_value
        '
        Me.seMax_value.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMax_value.Location = New System.Drawing.Point(42, 34)
        Me.seMax_value.Name = "seMax_value"
        Me.seMax_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMax_value.Size = New System.Drawing.Size(86, 20)
        Me.seMax_value.TabIndex = 1
        '
        'seMin_value
        '
        Me.seMin_value.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seMin_value.Location = New System.Drawing.Point(42, 60)
        Me.seMin_value.Name = "seMin_value"
        Me.seMin_value.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seMin_value.Size = New System.Drawing.Size(86, 20)
        Me.seMin_value.TabIndex = 0
        '
        'lblStop_time_date
        '
        Me.lblStop_time_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStop_time_date.AutoSize = True
        Me.lblStop_time_date.Location = New System.Drawing.Point(991, 69)
        Me.lblStop_time_date.Name = "lblStop_time_date"
        Me.lblStop_time_date.Size = New System.Drawing.Size(93, 13)
        Me.lblStop_time_date.TabIndex = 211
        Me.lblStop_time_date.Text = "lblStop_time_date"
        '
        'lblStart_time_date
        '
        Me.lblStart_time_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStart_time_date.AutoSize = True
        Me.lblStart_time_date.Location = New System.Drawing.Point(991, 30)
        Me.lblStart_time_date.Name = "lblStart_time_date"
        Me.lblStart_time_date.Size = New System.Drawing.Size(95, 13)
        Me.lblStart_time_date.TabIndex = 210
        Me.lblStart_time_date.Text = "lblStart_time_date"
        '
        'lblStop_time_text
        '
        Me.lblStop_time_text.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStop_time_text.AutoSize = True
        Me.lblStop_time_text.Location = New System.Drawing.Point(991, 56)
        Me.lblStop_time_text.Name = "lblStop_time_text"
        Me.lblStop_time_text.Size = New System.Drawing.Size(35, 13)
        Me.lblStop_time_text.TabIndex = 209
        Me.lblStop_time_text.Text = "T.o.m"
        '
        'lblStart_time_text
        '
        Me.lblStart_time_text.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStart_time_text.AutoSize = True
        Me.lblStart_time_text.Location = New System.Drawing.Point(991, 17)
        Me.lblStart_time_text.Name = "lblStart_time_text"
        Me.lblStart_time_text.Size = New System.Drawing.Size(39, 13)
        Me.lblStart_time_text.TabIndex = 208
        Me.lblStart_time_text.Text = "Fr.o.m"
        '
        'pnlCurrent_value_panel
        '
        Me.pnlCurrent_value_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCurrent_value_panel.ColumnCount = 1
        Me.pnlCurrent_value_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.pnlCurrent_value_panel.Location = New System.Drawing.Point(991, 98)
        Me.pnlCurrent_value_panel.Name = "pnlCurrent_value_panel"
        Me.pnlCurrent_value_panel.RowCount = 1
        Me.pnlCurrent_value_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.pnlCurrent_value_panel.Size = New System.Drawing.Size(150, 427)
        Me.pnlCurrent_value_panel.TabIndex = 205
        '
        'btnCancel_chart
        '
        Me.btnCancel_chart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel_chart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_chart.Location = New System.Drawing.Point(1033, 533)
        Me.btnCancel_chart.Name = "btnCancel_chart"
        Me.btnCancel_chart.Size = New System.Drawing.Size(94, 23)
        Me.btnCancel_chart.TabIndex = 204
        Me.btnCancel_chart.Text = "Cancel"
        Me.btnCancel_chart.UseVisualStyleBackColor = True
        '
        'btnChart_wizard
        '
        Me.btnChart_wizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChart_wizard.Location = New System.Drawing.Point(832, 533)
        Me.btnChart_wizard.Name = "btnChart_wizard"
        Me.btnChart_wizard.Size = New System.Drawing.Size(99, 23)
        Me.btnChart_wizard.TabIndex = 2
        Me.btnChart_wizard.Text = "Chart Wizard"
        Me.btnChart_wizard.UseVisualStyleBackColor = True
        Me.btnChart_wizard.Visible = False
        '
        'btnExport_chart
        '
        Me.btnExport_chart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport_chart.Location = New System.Drawing.Point(937, 533)
        Me.btnExport_chart.Name = "btnExport_chart"
        Me.btnExport_chart.Size = New System.Drawing.Size(90, 23)
        Me.btnExport_chart.TabIndex = 3
        Me.btnExport_chart.Text = "Save as"
        Me.btnExport_chart.UseVisualStyleBackColor = True
        '
        'ChartControlBindingSource
        '
        Me.ChartControlBindingSource.DataSource = GetType(DevExpress.XtraCharts.ChartControl)
        '
        'timRecalculate_average
        '
        Me.timRecalculate_average.Interval = 1000
        '
        'frmHistorical_process_data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1157, 588)
        Me.Controls.Add(Me.tabpGrid_Graph)
        Me.IconOptions.Icon = CType(resources.GetObject("frmHistorical_process_data.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmHistorical_process_data"
        Me.Text = "Processloggning"
        CType(Me.rcRange_control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SwiftPlotDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SwiftPlotSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SwiftPlotSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SwiftPlotSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grfHistorical_process_data_graph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpGrid.ResumeLayout(False)
        CType(Me.dgcHistorical_process_data_grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHistorical_process_data_view, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpGrid_Graph.ResumeLayout(False)
        Me.tabpGraph.ResumeLayout(False)
        Me.tabpGraph.PerformLayout()
        Me.scSplit_panel.Panel1.ResumeLayout(False)
        Me.scSplit_panel.Panel1.PerformLayout()
        Me.scSplit_panel.Panel2.ResumeLayout(False)
        CType(Me.scSplit_panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplit_panel.ResumeLayout(False)
        CType(Me.cmbProcess_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMax_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMin_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabpGrid As TabPage
    Friend WithEvents tabpGrid_Graph As TabControl
    Friend WithEvents tabpGraph As TabPage
    Friend WithEvents dgcHistorical_process_data_grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvHistorical_process_data_view As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ChartControlBindingSource As BindingSource
    Friend WithEvents btnExport_grid As Button
    Friend WithEvents btnProcess_details_grid_cancel As Button
    Friend WithEvents btnChart_wizard As Button
    Friend WithEvents btnExport_chart As Button
    Friend WithEvents rcRange_control As DevExpress.XtraEditors.RangeControl
    Friend WithEvents grfHistorical_process_data_graph As DevExpress.XtraCharts.ChartControl
    Friend WithEvents btnCancel_chart As Button
    Friend WithEvents pnlCurrent_value_panel As TableLayoutPanel
    Friend WithEvents timRecalculate_average As Timer
    Friend WithEvents lblStop_time_text As Label
    Friend WithEvents lblStart_time_text As Label
    Friend WithEvents lblStop_time_date As Label
    Friend WithEvents lblStart_time_date As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btnSettings As Button
    Friend WithEvents scSplit_panel As SplitContainer
    Friend WithEvents lblMax_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMin_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMax_value As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seMin_value As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmbProcess_value As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnReset_range As Button
    Friend WithEvents btnAdjust_zoom As Button
    Friend WithEvents btnSave_layout As Button
    Friend WithEvents cbxLayouts As ComboBox
    Friend WithEvents btnUpdate_layout As Button
    Friend WithEvents btnLoad_layout As Button
End Class
