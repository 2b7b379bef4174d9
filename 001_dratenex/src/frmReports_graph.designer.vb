<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReports_graph
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReports_graph))
        Dim Annotation7 As dotnetCHARTING.WinForms.Annotation = New dotnetCHARTING.WinForms.Annotation()
        Dim BoxHeaderOptions10 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions11 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions12 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim View3D5 As dotnetCHARTING.WinForms.View3D = New dotnetCHARTING.WinForms.View3D()
        Dim Annotation4 As dotnetCHARTING.WinForms.Annotation = New dotnetCHARTING.WinForms.Annotation()
        Dim BoxHeaderOptions4 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions5 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions6 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim View3D4 As dotnetCHARTING.WinForms.View3D = New dotnetCHARTING.WinForms.View3D()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.picChart = New System.Windows.Forms.PictureBox()
        Me.lblReports_graph = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.chReports = New dotnetCHARTING.WinForms.Chart()
        Me.chReports_mini_chart = New dotnetCHARTING.WinForms.Chart()
        Me.btnReport_graph_pdf = New System.Windows.Forms.Button()
        Me.btnReport_graph_grid = New System.Windows.Forms.Button()
        Me.gpb = New System.Windows.Forms.GroupBox()
        Me.btnReport_graph_paint = New System.Windows.Forms.Button()
        Me.btnReport_graph_list = New System.Windows.Forms.Button()
        Me.gpbReports_graph = New System.Windows.Forms.GroupBox()
        Me.btnMaximize = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox11.SuspendLayout()
        CType(Me.picChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.chReports.SuspendLayout()
        CType(Me.chReports_mini_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpb.SuspendLayout()
        Me.gpbReports_graph.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.picChart)
        Me.GroupBox11.Controls.Add(Me.lblReports_graph)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 1)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1014, 35)
        Me.GroupBox11.TabIndex = 80
        Me.GroupBox11.TabStop = False
        '
        'picChart
        '
        Me.picChart.Image = CType(resources.GetObject("picChart.Image"), System.Drawing.Image)
        Me.picChart.Location = New System.Drawing.Point(8, 8)
        Me.picChart.Name = "picChart"
        Me.picChart.Size = New System.Drawing.Size(24, 25)
        Me.picChart.TabIndex = 1
        Me.picChart.TabStop = False
        '
        'lblReports_graph
        '
        Me.lblReports_graph.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReports_graph.Location = New System.Drawing.Point(34, 10)
        Me.lblReports_graph.Name = "lblReports_graph"
        Me.lblReports_graph.Size = New System.Drawing.Size(488, 20)
        Me.lblReports_graph.TabIndex = 0
        Me.lblReports_graph.Text = "Reports - Graph"
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(169, 652)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(304, 20)
        Me.lblMessage.TabIndex = 81
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chReports
        '
        Me.chReports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.chReports.Background.Color = System.Drawing.Color.White
        Annotation7.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        Annotation7.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        Annotation7.DynamicSize = True
        BoxHeaderOptions10.Background.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        BoxHeaderOptions10.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        BoxHeaderOptions10.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions10.Label.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        BoxHeaderOptions10.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions10.Shadow.Color = System.Drawing.Color.Transparent
        Annotation7.Header = BoxHeaderOptions10
        Annotation7.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Annotation7.Line.Color = System.Drawing.Color.Gray
        Annotation7.Orientation = dotnetCHARTING.WinForms.Orientation.BottomRight
        Annotation7.Padding = 4
        Annotation7.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Annotation7.Shadow.Depth = 1
        Annotation7.Shadow.ExpandBy = 2.0!
        Annotation7.Shadow.Visible = False
        Annotation7.Size = New System.Drawing.Size(985, 581)
        Annotation7.Visible = True
        Me.chReports.Box = Annotation7
        Me.chReports.ChartArea.Background.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chReports.ChartArea.CornerTopLeft = dotnetCHARTING.WinForms.BoxCorner.Square
        Me.chReports.ChartArea.DefaultElement.DefaultSubValue.Line.Color = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.chReports.ChartArea.DefaultElement.DefaultSubValue.Visible = True
        Me.chReports.ChartArea.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        Me.chReports.ChartArea.DefaultElement.SmartLabel.Color = System.Drawing.Color.Empty
        Me.chReports.ChartArea.InteriorLine.Color = System.Drawing.Color.LightGray
        Me.chReports.ChartArea.Label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.chReports.ChartArea.LegendBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.chReports.ChartArea.LegendBox.CornerBottomRight = dotnetCHARTING.WinForms.BoxCorner.Round
        Me.chReports.ChartArea.LegendBox.DefaultEntry.DividerLine.Color = System.Drawing.Color.Empty
        BoxHeaderOptions11.Background.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        BoxHeaderOptions11.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        BoxHeaderOptions11.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions11.Label.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        BoxHeaderOptions11.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions11.Shadow.Color = System.Drawing.Color.Transparent
        Me.chReports.ChartArea.LegendBox.Header = BoxHeaderOptions11
        Me.chReports.ChartArea.LegendBox.HeaderEntry.DividerLine.Color = System.Drawing.Color.Gray
        Me.chReports.ChartArea.LegendBox.HeaderEntry.Name = "Name"
        Me.chReports.ChartArea.LegendBox.HeaderEntry.SortOrder = -1
        Me.chReports.ChartArea.LegendBox.HeaderEntry.Value = "Value"
        Me.chReports.ChartArea.LegendBox.HeaderEntry.Visible = False
        Me.chReports.ChartArea.LegendBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chReports.ChartArea.LegendBox.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.chReports.ChartArea.LegendBox.Line.Color = System.Drawing.Color.Gray
        Me.chReports.ChartArea.LegendBox.Padding = 4
        Me.chReports.ChartArea.LegendBox.Position = dotnetCHARTING.WinForms.LegendBoxPosition.Default
        Me.chReports.ChartArea.LegendBox.Shadow.ExpandBy = 2.0!
        Me.chReports.ChartArea.LegendBox.Visible = True
        Me.chReports.ChartArea.Line.Color = System.Drawing.Color.Gray
        Me.chReports.ChartArea.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.chReports.ChartArea.Shadow.Depth = 1
        Me.chReports.ChartArea.Shadow.ExpandBy = 2.0!
        Me.chReports.ChartArea.StartDateOfYear = New Date(CType(0, Long))
        Me.chReports.ChartArea.TitleBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        BoxHeaderOptions12.Background.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        BoxHeaderOptions12.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        BoxHeaderOptions12.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions12.Label.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        BoxHeaderOptions12.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions12.Shadow.Color = System.Drawing.Color.Transparent
        Me.chReports.ChartArea.TitleBox.Header = BoxHeaderOptions12
        Me.chReports.ChartArea.TitleBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chReports.ChartArea.TitleBox.Label.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.chReports.ChartArea.TitleBox.Label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chReports.ChartArea.TitleBox.Label.LineAlignment = System.Drawing.StringAlignment.Center
        Me.chReports.ChartArea.TitleBox.Line.Color = System.Drawing.Color.Gray
        Me.chReports.ChartArea.TitleBox.Shadow.ExpandBy = 2.0!
        Me.chReports.ChartArea.TitleBox.Visible = True
        Me.chReports.ChartArea.XAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.chReports.ChartArea.XAxis.DefaultTick.Line.Length = 3
        Me.chReports.ChartArea.XAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chReports.ChartArea.XAxis.MinorTimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Years
        Me.chReports.ChartArea.XAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        Me.chReports.ChartArea.XAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chReports.ChartArea.XAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Months
        Me.chReports.ChartArea.XAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        Me.chReports.ChartArea.XAxis.ZeroTick.Line.Length = 3
        Me.chReports.ChartArea.YAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.chReports.ChartArea.YAxis.DefaultTick.Line.Length = 3
        Me.chReports.ChartArea.YAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        Me.chReports.ChartArea.YAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chReports.ChartArea.YAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Months
        Me.chReports.ChartArea.YAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        Me.chReports.ChartArea.YAxis.ZeroTick.Line.Length = 3
        Me.chReports.Controls.Add(Me.chReports_mini_chart)
        Me.chReports.DataGrid = Nothing
        Me.chReports.DefaultElement.DefaultSubValue.Visible = True
        Me.chReports.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        Me.chReports.DefaultShadow.ExpandBy = 2.0!
        Me.chReports.LegacyMode = False
        Me.chReports.Location = New System.Drawing.Point(12, 19)
        Me.chReports.Name = "chReports"
        Me.chReports.NoDataLabel.Text = "No Data"
        Me.chReports.Size = New System.Drawing.Size(986, 582)
        Me.chReports.StartDateOfYear = New Date(CType(0, Long))
        Me.chReports.TabIndex = 82
        Me.chReports.TempDirectory = "C:\Users\devuser\AppData\Local\Temp\"
        Me.chReports.View3D = View3D5
        '
        'chReports_mini_chart
        '
        Me.chReports_mini_chart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chReports_mini_chart.Background.Color = System.Drawing.Color.Transparent
        Annotation4.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        Annotation4.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        Annotation4.DynamicSize = True
        BoxHeaderOptions4.Background.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        BoxHeaderOptions4.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        BoxHeaderOptions4.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions4.Label.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        BoxHeaderOptions4.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions4.Shadow.Color = System.Drawing.Color.Transparent
        Annotation4.Header = BoxHeaderOptions4
        Annotation4.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Annotation4.Line.Color = System.Drawing.Color.Gray
        Annotation4.Orientation = dotnetCHARTING.WinForms.Orientation.BottomRight
        Annotation4.Padding = 4
        Annotation4.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Annotation4.Shadow.Depth = 1
        Annotation4.Shadow.ExpandBy = 2.0!
        Annotation4.Shadow.Visible = False
        Annotation4.Size = New System.Drawing.Size(225, 163)
        Annotation4.Visible = True
        Me.chReports_mini_chart.Box = Annotation4
        Me.chReports_mini_chart.ChartArea.Background.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.CornerTopLeft = dotnetCHARTING.WinForms.BoxCorner.Square
        Me.chReports_mini_chart.ChartArea.DefaultElement.DefaultSubValue.Line.Color = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.DefaultElement.DefaultSubValue.Visible = True
        Me.chReports_mini_chart.ChartArea.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        Me.chReports_mini_chart.ChartArea.DefaultElement.SmartLabel.Color = System.Drawing.Color.Empty
        Me.chReports_mini_chart.ChartArea.InteriorLine.Color = System.Drawing.Color.LightGray
        Me.chReports_mini_chart.ChartArea.Label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.chReports_mini_chart.ChartArea.LegendBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.LegendBox.CornerBottomRight = dotnetCHARTING.WinForms.BoxCorner.Round
        Me.chReports_mini_chart.ChartArea.LegendBox.DefaultEntry.DividerLine.Color = System.Drawing.Color.Empty
        BoxHeaderOptions5.Background.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        BoxHeaderOptions5.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        BoxHeaderOptions5.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions5.Label.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        BoxHeaderOptions5.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions5.Shadow.Color = System.Drawing.Color.Transparent
        Me.chReports_mini_chart.ChartArea.LegendBox.Header = BoxHeaderOptions5
        Me.chReports_mini_chart.ChartArea.LegendBox.HeaderEntry.DividerLine.Color = System.Drawing.Color.Gray
        Me.chReports_mini_chart.ChartArea.LegendBox.HeaderEntry.Name = "Name"
        Me.chReports_mini_chart.ChartArea.LegendBox.HeaderEntry.SortOrder = -1
        Me.chReports_mini_chart.ChartArea.LegendBox.HeaderEntry.Value = "Value"
        Me.chReports_mini_chart.ChartArea.LegendBox.HeaderEntry.Visible = False
        Me.chReports_mini_chart.ChartArea.LegendBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.LegendBox.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        Me.chReports_mini_chart.ChartArea.LegendBox.Line.Color = System.Drawing.Color.Gray
        Me.chReports_mini_chart.ChartArea.LegendBox.Padding = 4
        Me.chReports_mini_chart.ChartArea.LegendBox.Position = dotnetCHARTING.WinForms.LegendBoxPosition.Default
        Me.chReports_mini_chart.ChartArea.LegendBox.Shadow.ExpandBy = 2.0!
        Me.chReports_mini_chart.ChartArea.LegendBox.Visible = True
        Me.chReports_mini_chart.ChartArea.Line.Color = System.Drawing.Color.Gray
        Me.chReports_mini_chart.ChartArea.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.Shadow.Depth = 1
        Me.chReports_mini_chart.ChartArea.Shadow.ExpandBy = 2.0!
        Me.chReports_mini_chart.ChartArea.StartDateOfYear = New Date(CType(0, Long))
        Me.chReports_mini_chart.ChartArea.TitleBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        BoxHeaderOptions6.Background.Color = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        BoxHeaderOptions6.Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style7
        BoxHeaderOptions6.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions6.Label.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        BoxHeaderOptions6.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions6.Shadow.Color = System.Drawing.Color.Transparent
        Me.chReports_mini_chart.ChartArea.TitleBox.Header = BoxHeaderOptions6
        Me.chReports_mini_chart.ChartArea.TitleBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.TitleBox.Label.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.TitleBox.Label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chReports_mini_chart.ChartArea.TitleBox.Label.LineAlignment = System.Drawing.StringAlignment.Center
        Me.chReports_mini_chart.ChartArea.TitleBox.Line.Color = System.Drawing.Color.Gray
        Me.chReports_mini_chart.ChartArea.TitleBox.Shadow.ExpandBy = 2.0!
        Me.chReports_mini_chart.ChartArea.TitleBox.Visible = True
        Me.chReports_mini_chart.ChartArea.XAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.XAxis.DefaultTick.Line.Length = 3
        Me.chReports_mini_chart.ChartArea.XAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chReports_mini_chart.ChartArea.XAxis.MinorTimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Years
        Me.chReports_mini_chart.ChartArea.XAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        Me.chReports_mini_chart.ChartArea.XAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chReports_mini_chart.ChartArea.XAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Months
        Me.chReports_mini_chart.ChartArea.XAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        Me.chReports_mini_chart.ChartArea.XAxis.ZeroTick.Line.Length = 3
        Me.chReports_mini_chart.ChartArea.YAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.chReports_mini_chart.ChartArea.YAxis.DefaultTick.Line.Length = 3
        Me.chReports_mini_chart.ChartArea.YAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        Me.chReports_mini_chart.ChartArea.YAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        Me.chReports_mini_chart.ChartArea.YAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Months
        Me.chReports_mini_chart.ChartArea.YAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        Me.chReports_mini_chart.ChartArea.YAxis.ZeroTick.Line.Length = 3
        Me.chReports_mini_chart.DataGrid = Nothing
        Me.chReports_mini_chart.DefaultElement.DefaultSubValue.Visible = True
        Me.chReports_mini_chart.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        Me.chReports_mini_chart.DefaultShadow.ExpandBy = 2.0!
        Me.chReports_mini_chart.LegacyMode = False
        Me.chReports_mini_chart.Location = New System.Drawing.Point(0, 458)
        Me.chReports_mini_chart.Name = "chReports_mini_chart"
        Me.chReports_mini_chart.NoDataLabel.Text = "No Data"
        Me.chReports_mini_chart.Size = New System.Drawing.Size(170, 124)
        Me.chReports_mini_chart.StartDateOfYear = New Date(CType(0, Long))
        Me.chReports_mini_chart.TabIndex = 83
        Me.chReports_mini_chart.TempDirectory = "C:\Users\devuser\AppData\Local\Temp\"
        Me.chReports_mini_chart.View3D = View3D4
        Me.chReports_mini_chart.Visible = False
        '
        'btnReport_graph_pdf
        '
        Me.btnReport_graph_pdf.Image = CType(resources.GetObject("btnReport_graph_pdf.Image"), System.Drawing.Image)
        Me.btnReport_graph_pdf.Location = New System.Drawing.Point(9, 19)
        Me.btnReport_graph_pdf.Name = "btnReport_graph_pdf"
        Me.btnReport_graph_pdf.Size = New System.Drawing.Size(42, 42)
        Me.btnReport_graph_pdf.TabIndex = 77
        Me.btnReport_graph_pdf.UseVisualStyleBackColor = True
        '
        'btnReport_graph_grid
        '
        Me.btnReport_graph_grid.Image = CType(resources.GetObject("btnReport_graph_grid.Image"), System.Drawing.Image)
        Me.btnReport_graph_grid.Location = New System.Drawing.Point(66, 19)
        Me.btnReport_graph_grid.Name = "btnReport_graph_grid"
        Me.btnReport_graph_grid.Size = New System.Drawing.Size(42, 42)
        Me.btnReport_graph_grid.TabIndex = 83
        Me.btnReport_graph_grid.UseVisualStyleBackColor = True
        Me.btnReport_graph_grid.Visible = False
        '
        'gpb
        '
        Me.gpb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpb.Controls.Add(Me.btnReport_graph_paint)
        Me.gpb.Controls.Add(Me.btnReport_graph_list)
        Me.gpb.Controls.Add(Me.btnReport_graph_pdf)
        Me.gpb.Controls.Add(Me.btnReport_graph_grid)
        Me.gpb.Location = New System.Drawing.Point(9, 652)
        Me.gpb.Name = "gpb"
        Me.gpb.Size = New System.Drawing.Size(182, 71)
        Me.gpb.TabIndex = 84
        Me.gpb.TabStop = False
        '
        'btnReport_graph_paint
        '
        Me.btnReport_graph_paint.Image = CType(resources.GetObject("btnReport_graph_paint.Image"), System.Drawing.Image)
        Me.btnReport_graph_paint.Location = New System.Drawing.Point(66, 19)
        Me.btnReport_graph_paint.Name = "btnReport_graph_paint"
        Me.btnReport_graph_paint.Size = New System.Drawing.Size(42, 42)
        Me.btnReport_graph_paint.TabIndex = 85
        Me.btnReport_graph_paint.UseVisualStyleBackColor = True
        Me.btnReport_graph_paint.Visible = False
        '
        'btnReport_graph_list
        '
        Me.btnReport_graph_list.Image = CType(resources.GetObject("btnReport_graph_list.Image"), System.Drawing.Image)
        Me.btnReport_graph_list.Location = New System.Drawing.Point(126, 19)
        Me.btnReport_graph_list.Name = "btnReport_graph_list"
        Me.btnReport_graph_list.Size = New System.Drawing.Size(42, 42)
        Me.btnReport_graph_list.TabIndex = 84
        Me.btnReport_graph_list.UseVisualStyleBackColor = True
        Me.btnReport_graph_list.Visible = False
        '
        'gpbReports_graph
        '
        Me.gpbReports_graph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReports_graph.Controls.Add(Me.chReports)
        Me.gpbReports_graph.Location = New System.Drawing.Point(9, 42)
        Me.gpbReports_graph.Name = "gpbReports_graph"
        Me.gpbReports_graph.Size = New System.Drawing.Size(1014, 607)
        Me.gpbReports_graph.TabIndex = 1
        Me.gpbReports_graph.TabStop = False
        '
        'btnMaximize
        '
        Me.btnMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMaximize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMaximize.Location = New System.Drawing.Point(559, 672)
        Me.btnMaximize.Name = "btnMaximize"
        Me.btnMaximize.Size = New System.Drawing.Size(158, 50)
        Me.btnMaximize.TabIndex = 85
        Me.btnMaximize.Text = "Maximera"
        Me.btnMaximize.UseVisualStyleBackColor = True
        Me.btnMaximize.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnExit.Location = New System.Drawing.Point(865, 673)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(158, 50)
        Me.btnExit.TabIndex = 86
        Me.btnExit.Text = "Avsluta"
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnExit.Visible = False
        '
        'frmReports_graph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 730)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnMaximize)
        Me.Controls.Add(Me.gpb)
        Me.Controls.Add(Me.gpbReports_graph)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.GroupBox11)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReports_graph"
        Me.Text = "Report"
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.picChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.chReports.ResumeLayout(False)
        CType(Me.chReports_mini_chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb.ResumeLayout(False)
        Me.gpbReports_graph.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents picChart As System.Windows.Forms.PictureBox
    Friend WithEvents lblReports_graph As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents chReports As dotnetCHARTING.WinForms.Chart
    Friend WithEvents btnReport_graph_pdf As System.Windows.Forms.Button
    Friend WithEvents btnReport_graph_grid As System.Windows.Forms.Button
    Friend WithEvents gpb As System.Windows.Forms.GroupBox
    Friend WithEvents btnReport_graph_list As System.Windows.Forms.Button
    Friend WithEvents gpbReports_graph As System.Windows.Forms.GroupBox
    Friend WithEvents btnMaximize As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents chReports_mini_chart As dotnetCHARTING.WinForms.Chart
    Friend WithEvents btnReport_graph_paint As System.Windows.Forms.Button
End Class
