<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucSingle_value_vertical_chart
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim LinearScaleRange1 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange2 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange3 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange4 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Me.tlpVertical_chart_single_value = New System.Windows.Forms.TableLayoutPanel()
        Me.LinearScaleRangeBarComponent3 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleRangeBarComponent()
        Me.gpbUcSingle_value_vertical_chart = New System.Windows.Forms.GroupBox()
        Me.meFooter = New DevExpress.XtraEditors.MemoEdit()
        Me.gcGauge = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.LinearGauge1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge()
        Me.LinearScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent()
        Me.LinearScaleBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent()
        Me.LabelComponent1 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.tlpVertical_chart_single_value.SuspendLayout()
        CType(Me.LinearScaleRangeBarComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUcSingle_value_vertical_chart.SuspendLayout()
        CType(Me.meFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearScaleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinearScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpVertical_chart_single_value
        '
        Me.tlpVertical_chart_single_value.ColumnCount = 1
        Me.tlpVertical_chart_single_value.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpVertical_chart_single_value.Controls.Add(Me.meFooter, 0, 1)
        Me.tlpVertical_chart_single_value.Controls.Add(Me.gcGauge, 0, 0)
        Me.tlpVertical_chart_single_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpVertical_chart_single_value.Location = New System.Drawing.Point(3, 16)
        Me.tlpVertical_chart_single_value.Name = "tlpVertical_chart_single_value"
        Me.tlpVertical_chart_single_value.RowCount = 2
        Me.tlpVertical_chart_single_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpVertical_chart_single_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpVertical_chart_single_value.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpVertical_chart_single_value.Size = New System.Drawing.Size(221, 447)
        Me.tlpVertical_chart_single_value.TabIndex = 0
        '
        'LinearScaleRangeBarComponent3
        '
        Me.LinearScaleRangeBarComponent3.Name = "LinearGauge1_RangeBar3"
        Me.LinearScaleRangeBarComponent3.ZOrder = -100
        '
        'gpbUcSingle_value_vertical_chart
        '
        Me.gpbUcSingle_value_vertical_chart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbUcSingle_value_vertical_chart.Controls.Add(Me.tlpVertical_chart_single_value)
        Me.gpbUcSingle_value_vertical_chart.Location = New System.Drawing.Point(3, 3)
        Me.gpbUcSingle_value_vertical_chart.Name = "gpbUcSingle_value_vertical_chart"
        Me.gpbUcSingle_value_vertical_chart.Size = New System.Drawing.Size(227, 466)
        Me.gpbUcSingle_value_vertical_chart.TabIndex = 0
        Me.gpbUcSingle_value_vertical_chart.TabStop = False
        Me.gpbUcSingle_value_vertical_chart.Text = "Single_value_header"
        '
        'meFooter
        '
        Me.meFooter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.meFooter.Location = New System.Drawing.Point(3, 420)
        Me.meFooter.Name = "meFooter"
        Me.meFooter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.meFooter.Properties.ReadOnly = True
        Me.meFooter.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.meFooter.Size = New System.Drawing.Size(215, 24)
        Me.meFooter.TabIndex = 0
        '
        'gcGauge
        '
        Me.gcGauge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGauge.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.LinearGauge1})
        Me.gcGauge.Location = New System.Drawing.Point(3, 3)
        Me.gcGauge.Name = "gcGauge"
        Me.gcGauge.Size = New System.Drawing.Size(215, 411)
        Me.gcGauge.TabIndex = 1
        '
        'LinearGauge1
        '
        Me.LinearGauge1.AutoSize = DevExpress.Utils.DefaultBoolean.[False]
        Me.LinearGauge1.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent() {Me.LinearScaleBackgroundLayerComponent1})
        Me.LinearGauge1.Bounds = New System.Drawing.Rectangle(6, 6, 203, 399)
        Me.LinearGauge1.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent1})
        Me.LinearGauge1.Name = "LinearGauge1"
        Me.LinearGauge1.OptionsToolTip.TooltipTitleFormat = "{0}"
        Me.LinearGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent() {Me.LinearScaleComponent1})
        '
        'LinearScaleComponent1
        '
        Me.LinearScaleComponent1.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.LinearScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.LinearScaleComponent1.CustomLogarithmicBase = 2.0!
        Me.LinearScaleComponent1.EndPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(62.5!, 10.0!)
        Me.LinearScaleComponent1.MajorTickCount = 6
        Me.LinearScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        Me.LinearScaleComponent1.MajorTickmark.ShapeOffset = -23.0!
        Me.LinearScaleComponent1.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarRectangular_8_3_1
        Me.LinearScaleComponent1.MajorTickmark.TextOffset = -33.0!
        Me.LinearScaleComponent1.MaxValue = 100.0!
        Me.LinearScaleComponent1.MinorTickCount = 4
        Me.LinearScaleComponent1.MinorTickmark.ShapeOffset = -17.0!
        Me.LinearScaleComponent1.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarRectangular_4_0_1
        Me.LinearScaleComponent1.Name = "scale1"
        LinearScaleRange1.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Green")
        LinearScaleRange1.EndThickness = 13.0!
        LinearScaleRange1.EndValue = 33.0!
        LinearScaleRange1.Name = "rgGreen"
        LinearScaleRange1.ShapeOffset = -23.0!
        LinearScaleRange1.StartThickness = 13.0!
        LinearScaleRange2.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Yellow")
        LinearScaleRange2.EndThickness = 13.0!
        LinearScaleRange2.EndValue = 66.0!
        LinearScaleRange2.Name = "rgYellow"
        LinearScaleRange2.ShapeOffset = -23.0!
        LinearScaleRange2.StartThickness = 13.0!
        LinearScaleRange2.StartValue = 33.0!
        LinearScaleRange3.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Red")
        LinearScaleRange3.EndThickness = 13.0!
        LinearScaleRange3.EndValue = 100.0!
        LinearScaleRange3.Name = "rgRed"
        LinearScaleRange3.ShapeOffset = -23.0!
        LinearScaleRange3.StartThickness = 13.0!
        LinearScaleRange3.StartValue = 66.0!
        LinearScaleRange4.AppearanceRange.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        LinearScaleRange4.AppearanceRange.BorderWidth = 1.0!
        LinearScaleRange4.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Green")
        LinearScaleRange4.EndThickness = 45.0!
        LinearScaleRange4.EndValue = 37.0!
        LinearScaleRange4.Name = "rgValue"
        LinearScaleRange4.ShapeOffset = 0.0!
        LinearScaleRange4.StartThickness = 45.0!
        Me.LinearScaleComponent1.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {LinearScaleRange1, LinearScaleRange2, LinearScaleRange3, LinearScaleRange4})
        Me.LinearScaleComponent1.StartPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(62.5!, 212.0!)
        Me.LinearScaleComponent1.Value = 50.0!
        '
        'LinearScaleBackgroundLayerComponent1
        '
        Me.LinearScaleBackgroundLayerComponent1.LinearScale = Me.LinearScaleComponent1
        Me.LinearScaleBackgroundLayerComponent1.Name = "bg1"
        Me.LinearScaleBackgroundLayerComponent1.ScaleEndPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.1!)
        Me.LinearScaleBackgroundLayerComponent1.ScaleStartPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.9!)
        Me.LinearScaleBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.T3
        Me.LinearScaleBackgroundLayerComponent1.ZOrder = 1000
        '
        'LabelComponent1
        '
        Me.LabelComponent1.AppearanceText.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelComponent1.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        Me.LabelComponent1.Name = "LinearGauge1_Label1"
        Me.LabelComponent1.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(85.0!, 55.0!)
        Me.LabelComponent1.Text = "123456"
        Me.LabelComponent1.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.Rotation270
        Me.LabelComponent1.ZOrder = -1001
        '
        'ucSingle_value_vertical_chart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.gpbUcSingle_value_vertical_chart)
        Me.Name = "ucSingle_value_vertical_chart"
        Me.Size = New System.Drawing.Size(230, 473)
        Me.tlpVertical_chart_single_value.ResumeLayout(False)
        CType(Me.LinearScaleRangeBarComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUcSingle_value_vertical_chart.ResumeLayout(False)
        CType(Me.meFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearScaleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpVertical_chart_single_value As TableLayoutPanel
    Private WithEvents LinearScaleRangeBarComponent3 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleRangeBarComponent
    Friend WithEvents meFooter As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents gcGauge As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents LinearGauge1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge
    Private WithEvents LinearScaleBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent
    Private WithEvents LinearScaleComponent1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent
    Private WithEvents LabelComponent1 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents gpbUcSingle_value_vertical_chart As GroupBox
End Class
