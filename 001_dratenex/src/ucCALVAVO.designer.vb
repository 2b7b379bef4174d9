<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCALVAVO
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim ArcScaleRange1 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange2 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange3 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange4 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange5 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange6 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange7 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange8 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange9 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange10 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange11 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange12 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange13 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange14 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange15 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange16 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange17 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange18 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Me.tlpCALVAVO = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPlanned_real_speed = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime_compared_to_planned = New DevExpress.XtraEditors.LabelControl()
        Me.gcSpeed = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.cgSpeed = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleNeedleComponent4 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.ascSpeed = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.gcTime = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.cgTime = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleNeedleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.ArcScaleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.CircularGauge1 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.ArcScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleNeedleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.CircularGauge2 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleBackgroundLayerComponent3 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.ArcScaleComponent3 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleNeedleComponent3 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.tlpCALVAVO.SuspendLayout()
        CType(Me.cgSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ascSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cgTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CircularGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleBackgroundLayerComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpCALVAVO
        '
        Me.tlpCALVAVO.ColumnCount = 2
        Me.tlpCALVAVO.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCALVAVO.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCALVAVO.Controls.Add(Me.lblPlanned_real_speed, 1, 0)
        Me.tlpCALVAVO.Controls.Add(Me.lblTime_compared_to_planned, 0, 0)
        Me.tlpCALVAVO.Controls.Add(Me.gcSpeed, 1, 1)
        Me.tlpCALVAVO.Controls.Add(Me.gcTime, 0, 1)
        Me.tlpCALVAVO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCALVAVO.Location = New System.Drawing.Point(0, 0)
        Me.tlpCALVAVO.Name = "tlpCALVAVO"
        Me.tlpCALVAVO.RowCount = 2
        Me.tlpCALVAVO.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.tlpCALVAVO.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCALVAVO.Size = New System.Drawing.Size(342, 152)
        Me.tlpCALVAVO.TabIndex = 0
        '
        'lblPlanned_real_speed
        '
        Me.lblPlanned_real_speed.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_real_speed.Appearance.Options.UseFont = True
        Me.lblPlanned_real_speed.Appearance.Options.UseTextOptions = True
        Me.lblPlanned_real_speed.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPlanned_real_speed.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPlanned_real_speed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlanned_real_speed.Location = New System.Drawing.Point(174, 3)
        Me.lblPlanned_real_speed.Name = "lblPlanned_real_speed"
        Me.lblPlanned_real_speed.Size = New System.Drawing.Size(165, 35)
        Me.lblPlanned_real_speed.TabIndex = 3
        Me.lblPlanned_real_speed.Text = "Planned speed : xx" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Real speed : yy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTime_compared_to_planned
        '
        Me.lblTime_compared_to_planned.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTime_compared_to_planned.Appearance.Options.UseFont = True
        Me.lblTime_compared_to_planned.Appearance.Options.UseTextOptions = True
        Me.lblTime_compared_to_planned.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTime_compared_to_planned.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTime_compared_to_planned.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_compared_to_planned.Location = New System.Drawing.Point(3, 3)
        Me.lblTime_compared_to_planned.Name = "lblTime_compared_to_planned"
        Me.lblTime_compared_to_planned.Size = New System.Drawing.Size(165, 35)
        Me.lblTime_compared_to_planned.TabIndex = 2
        Me.lblTime_compared_to_planned.Text = "Time compared to planned"
        '
        'gcSpeed
        '
        Me.gcSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSpeed.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.cgSpeed})
        Me.gcSpeed.Location = New System.Drawing.Point(174, 44)
        Me.gcSpeed.Name = "gcSpeed"
        Me.gcSpeed.Size = New System.Drawing.Size(165, 105)
        Me.gcSpeed.TabIndex = 5
        '
        'cgSpeed
        '
        Me.cgSpeed.AutoSize = DevExpress.Utils.DefaultBoolean.[True]
        Me.cgSpeed.Bounds = New System.Drawing.Rectangle(6, 6, 153, 93)
        Me.cgSpeed.Name = "cgSpeed"
        Me.cgSpeed.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent4})
        Me.cgSpeed.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ascSpeed})
        '
        'ArcScaleNeedleComponent4
        '
        Me.ArcScaleNeedleComponent4.ArcScale = Me.ascSpeed
        Me.ArcScaleNeedleComponent4.EndOffset = 8.0!
        Me.ArcScaleNeedleComponent4.Name = "needle"
        Me.ArcScaleNeedleComponent4.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.SimpleThin2
        Me.ArcScaleNeedleComponent4.StartOffset = -6.0!
        Me.ArcScaleNeedleComponent4.ZOrder = -50
        '
        'ascSpeed
        '
        Me.ascSpeed.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ascSpeed.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ascSpeed.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ascSpeed.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ascSpeed.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ascSpeed.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        Me.ascSpeed.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 240.0!)
        Me.ascSpeed.EndAngle = 0.0!
        Me.ascSpeed.MajorTickCount = 6
        Me.ascSpeed.MajorTickmark.AllowTickOverlap = True
        Me.ascSpeed.MajorTickmark.FormatString = "{0:F0}"
        Me.ascSpeed.MajorTickmark.ShapeOffset = -2.0!
        Me.ascSpeed.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ascSpeed.MajorTickmark.TextOffset = 18.0!
        Me.ascSpeed.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.[On]
        Me.ascSpeed.MaxValue = 100.0!
        Me.ascSpeed.MinorTickCount = 4
        Me.ascSpeed.MinorTickmark.ShapeOffset = 4.0!
        Me.ascSpeed.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ascSpeed.MinorTickmark.ShowTick = False
        Me.ascSpeed.Name = "scale1"
        Me.ascSpeed.RadiusX = 180.0!
        Me.ascSpeed.RadiusY = 200.0!
        ArcScaleRange1.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#E73141")
        ArcScaleRange1.EndThickness = 55.0!
        ArcScaleRange1.EndValue = 33.0!
        ArcScaleRange1.Name = "Range0"
        ArcScaleRange1.ShapeOffset = -4.0!
        ArcScaleRange1.StartThickness = 55.0!
        ArcScaleRange1.StartValue = -0.3!
        ArcScaleRange2.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4F56B")
        ArcScaleRange2.EndThickness = 55.0!
        ArcScaleRange2.EndValue = 66.0!
        ArcScaleRange2.Name = "Range1"
        ArcScaleRange2.ShapeOffset = -4.0!
        ArcScaleRange2.StartThickness = 55.0!
        ArcScaleRange2.StartValue = 33.0!
        ArcScaleRange3.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9BBB59")
        ArcScaleRange3.EndThickness = 55.0!
        ArcScaleRange3.EndValue = 100.3!
        ArcScaleRange3.Name = "Range2"
        ArcScaleRange3.ShapeOffset = -4.0!
        ArcScaleRange3.StartThickness = 55.0!
        ArcScaleRange3.StartValue = 66.0!
        ArcScaleRange4.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9BBB59")
        ArcScaleRange4.EndThickness = 55.0!
        ArcScaleRange4.Name = "Range3"
        ArcScaleRange4.ShapeOffset = -4.0!
        ArcScaleRange4.StartThickness = 55.0!
        ArcScaleRange5.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4F56B")
        ArcScaleRange5.EndThickness = 55.0!
        ArcScaleRange5.Name = "Range4"
        ArcScaleRange5.ShapeOffset = -4.0!
        ArcScaleRange5.StartThickness = 55.0!
        ArcScaleRange6.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#E73141")
        ArcScaleRange6.EndThickness = 55.0!
        ArcScaleRange6.Name = "Range5"
        ArcScaleRange6.ShapeOffset = -4.0!
        ArcScaleRange6.StartThickness = 55.0!
        Me.ascSpeed.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {ArcScaleRange1, ArcScaleRange2, ArcScaleRange3, ArcScaleRange4, ArcScaleRange5, ArcScaleRange6})
        Me.ascSpeed.StartAngle = -180.0!
        Me.ascSpeed.Value = 50.0!
        '
        'gcTime
        '
        Me.gcTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTime.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.cgTime})
        Me.gcTime.Location = New System.Drawing.Point(3, 44)
        Me.gcTime.Name = "gcTime"
        Me.gcTime.Size = New System.Drawing.Size(165, 105)
        Me.gcTime.TabIndex = 6
        '
        'cgTime
        '
        Me.cgTime.AutoSize = DevExpress.Utils.DefaultBoolean.[True]
        Me.cgTime.Bounds = New System.Drawing.Rectangle(6, 6, 153, 93)
        Me.cgTime.Name = "cgTime"
        Me.cgTime.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent2})
        Me.cgTime.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent2})
        '
        'ArcScaleNeedleComponent2
        '
        Me.ArcScaleNeedleComponent2.ArcScale = Me.ArcScaleComponent2
        Me.ArcScaleNeedleComponent2.EndOffset = 8.0!
        Me.ArcScaleNeedleComponent2.Name = "needle"
        Me.ArcScaleNeedleComponent2.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.SimpleThin2
        Me.ArcScaleNeedleComponent2.StartOffset = -6.0!
        Me.ArcScaleNeedleComponent2.ZOrder = -50
        '
        'ArcScaleComponent2
        '
        Me.ArcScaleComponent2.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArcScaleComponent2.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        Me.ArcScaleComponent2.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 240.0!)
        Me.ArcScaleComponent2.EndAngle = 0.0!
        Me.ArcScaleComponent2.MajorTickCount = 6
        Me.ArcScaleComponent2.MajorTickmark.AllowTickOverlap = True
        Me.ArcScaleComponent2.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent2.MajorTickmark.ShapeOffset = -2.0!
        Me.ArcScaleComponent2.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ArcScaleComponent2.MajorTickmark.TextOffset = 18.0!
        Me.ArcScaleComponent2.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.[On]
        Me.ArcScaleComponent2.MaxValue = 100.0!
        Me.ArcScaleComponent2.MinorTickCount = 4
        Me.ArcScaleComponent2.MinorTickmark.ShapeOffset = 4.0!
        Me.ArcScaleComponent2.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ArcScaleComponent2.MinorTickmark.ShowTick = False
        Me.ArcScaleComponent2.Name = "scale1"
        Me.ArcScaleComponent2.RadiusX = 180.0!
        Me.ArcScaleComponent2.RadiusY = 200.0!
        ArcScaleRange7.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#E73141")
        ArcScaleRange7.EndThickness = 55.0!
        ArcScaleRange7.EndValue = 33.0!
        ArcScaleRange7.Name = "Range0"
        ArcScaleRange7.ShapeOffset = -4.0!
        ArcScaleRange7.StartThickness = 55.0!
        ArcScaleRange7.StartValue = -0.3!
        ArcScaleRange8.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4F56B")
        ArcScaleRange8.EndThickness = 55.0!
        ArcScaleRange8.EndValue = 66.0!
        ArcScaleRange8.Name = "Range1"
        ArcScaleRange8.ShapeOffset = -4.0!
        ArcScaleRange8.StartThickness = 55.0!
        ArcScaleRange8.StartValue = 33.0!
        ArcScaleRange9.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9BBB59")
        ArcScaleRange9.EndThickness = 55.0!
        ArcScaleRange9.EndValue = 100.3!
        ArcScaleRange9.Name = "Range2"
        ArcScaleRange9.ShapeOffset = -4.0!
        ArcScaleRange9.StartThickness = 55.0!
        ArcScaleRange9.StartValue = 66.0!
        Me.ArcScaleComponent2.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {ArcScaleRange7, ArcScaleRange8, ArcScaleRange9})
        Me.ArcScaleComponent2.StartAngle = -180.0!
        Me.ArcScaleComponent2.Value = 80.0!
        '
        'CircularGauge1
        '
        Me.CircularGauge1.AutoSize = DevExpress.Utils.DefaultBoolean.[True]
        Me.CircularGauge1.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent() {Me.ArcScaleBackgroundLayerComponent1})
        Me.CircularGauge1.Bounds = New System.Drawing.Rectangle(6, 6, 157, 96)
        Me.CircularGauge1.Name = "CircularGauge1"
        Me.CircularGauge1.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent1})
        Me.CircularGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent1})
        '
        'ArcScaleBackgroundLayerComponent1
        '
        Me.ArcScaleBackgroundLayerComponent1.ArcScale = Me.ArcScaleComponent1
        Me.ArcScaleBackgroundLayerComponent1.Name = "bg"
        Me.ArcScaleBackgroundLayerComponent1.ScaleCenterPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.99!)
        Me.ArcScaleBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.CircularQuarter1
        Me.ArcScaleBackgroundLayerComponent1.Size = New System.Drawing.SizeF(400.0!, 200.0!)
        Me.ArcScaleBackgroundLayerComponent1.ZOrder = 1000
        '
        'ArcScaleComponent1
        '
        Me.ArcScaleComponent1.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ArcScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#999999")
        Me.ArcScaleComponent1.AutoRescaling = True
        Me.ArcScaleComponent1.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 225.0!)
        Me.ArcScaleComponent1.EndAngle = 0.0!
        Me.ArcScaleComponent1.MajorTickCount = 6
        Me.ArcScaleComponent1.MajorTickmark.AllowTickOverlap = True
        Me.ArcScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent1.MajorTickmark.ShapeOffset = -2.0!
        Me.ArcScaleComponent1.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ArcScaleComponent1.MajorTickmark.TextOffset = 18.0!
        Me.ArcScaleComponent1.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.[On]
        Me.ArcScaleComponent1.MaxValue = 100.0!
        Me.ArcScaleComponent1.MinorTickCount = 4
        Me.ArcScaleComponent1.MinorTickmark.ShapeOffset = 4.0!
        Me.ArcScaleComponent1.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ArcScaleComponent1.MinorTickmark.ShowTick = False
        Me.ArcScaleComponent1.Name = "scale1"
        Me.ArcScaleComponent1.RadiusX = 202.0!
        Me.ArcScaleComponent1.RadiusY = 202.0!
        ArcScaleRange10.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9BBB59")
        ArcScaleRange10.EndThickness = 22.0!
        ArcScaleRange10.EndValue = 33.0!
        ArcScaleRange10.Name = "Range0"
        ArcScaleRange10.ShapeOffset = -4.0!
        ArcScaleRange10.StartThickness = 22.0!
        ArcScaleRange10.StartValue = -0.3!
        ArcScaleRange11.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4F56B")
        ArcScaleRange11.EndThickness = 22.0!
        ArcScaleRange11.EndValue = 66.0!
        ArcScaleRange11.Name = "Range1"
        ArcScaleRange11.ShapeOffset = -4.0!
        ArcScaleRange11.StartThickness = 22.0!
        ArcScaleRange11.StartValue = 33.0!
        ArcScaleRange12.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#E73141")
        ArcScaleRange12.EndThickness = 22.0!
        ArcScaleRange12.EndValue = 100.3!
        ArcScaleRange12.Name = "Range2"
        ArcScaleRange12.ShapeOffset = -4.0!
        ArcScaleRange12.StartThickness = 22.0!
        ArcScaleRange12.StartValue = 66.0!
        Me.ArcScaleComponent1.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {ArcScaleRange10, ArcScaleRange11, ArcScaleRange12})
        Me.ArcScaleComponent1.StartAngle = -180.0!
        Me.ArcScaleComponent1.Value = 80.0!
        '
        'ArcScaleNeedleComponent1
        '
        Me.ArcScaleNeedleComponent1.ArcScale = Me.ArcScaleComponent1
        Me.ArcScaleNeedleComponent1.EndOffset = 8.0!
        Me.ArcScaleNeedleComponent1.Name = "needle"
        Me.ArcScaleNeedleComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.SimpleThin2
        Me.ArcScaleNeedleComponent1.StartOffset = -6.0!
        Me.ArcScaleNeedleComponent1.ZOrder = -50
        '
        'CircularGauge2
        '
        Me.CircularGauge2.AutoSize = DevExpress.Utils.DefaultBoolean.[True]
        Me.CircularGauge2.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent() {Me.ArcScaleBackgroundLayerComponent3})
        Me.CircularGauge2.Bounds = New System.Drawing.Rectangle(6, 6, 157, 96)
        Me.CircularGauge2.Name = "CircularGauge2"
        Me.CircularGauge2.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent3})
        Me.CircularGauge2.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent3})
        '
        'ArcScaleBackgroundLayerComponent3
        '
        Me.ArcScaleBackgroundLayerComponent3.ArcScale = Me.ArcScaleComponent3
        Me.ArcScaleBackgroundLayerComponent3.Name = "bg"
        Me.ArcScaleBackgroundLayerComponent3.ScaleCenterPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.99!)
        Me.ArcScaleBackgroundLayerComponent3.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.CircularQuarter1
        Me.ArcScaleBackgroundLayerComponent3.Size = New System.Drawing.SizeF(400.0!, 200.0!)
        Me.ArcScaleBackgroundLayerComponent3.ZOrder = 1000
        '
        'ArcScaleComponent3
        '
        Me.ArcScaleComponent3.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent3.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ArcScaleComponent3.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#999999")
        Me.ArcScaleComponent3.AutoRescaling = True
        Me.ArcScaleComponent3.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 225.0!)
        Me.ArcScaleComponent3.EndAngle = 0.0!
        Me.ArcScaleComponent3.MajorTickCount = 6
        Me.ArcScaleComponent3.MajorTickmark.AllowTickOverlap = True
        Me.ArcScaleComponent3.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent3.MajorTickmark.ShapeOffset = -2.0!
        Me.ArcScaleComponent3.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ArcScaleComponent3.MajorTickmark.TextOffset = 18.0!
        Me.ArcScaleComponent3.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.[On]
        Me.ArcScaleComponent3.MaxValue = 100.0!
        Me.ArcScaleComponent3.MinorTickCount = 4
        Me.ArcScaleComponent3.MinorTickmark.ShapeOffset = 4.0!
        Me.ArcScaleComponent3.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarFull
        Me.ArcScaleComponent3.MinorTickmark.ShowTick = False
        Me.ArcScaleComponent3.Name = "scale1"
        Me.ArcScaleComponent3.RadiusX = 202.0!
        Me.ArcScaleComponent3.RadiusY = 202.0!
        ArcScaleRange13.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9BBB59")
        ArcScaleRange13.EndThickness = 22.0!
        ArcScaleRange13.EndValue = 33.0!
        ArcScaleRange13.Name = "Range0"
        ArcScaleRange13.ShapeOffset = -4.0!
        ArcScaleRange13.StartThickness = 22.0!
        ArcScaleRange13.StartValue = -0.3!
        ArcScaleRange14.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4F56B")
        ArcScaleRange14.EndThickness = 22.0!
        ArcScaleRange14.EndValue = 66.0!
        ArcScaleRange14.Name = "Range1"
        ArcScaleRange14.ShapeOffset = -4.0!
        ArcScaleRange14.StartThickness = 22.0!
        ArcScaleRange14.StartValue = 33.0!
        ArcScaleRange15.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#E73141")
        ArcScaleRange15.EndThickness = 22.0!
        ArcScaleRange15.EndValue = 100.3!
        ArcScaleRange15.Name = "Range2"
        ArcScaleRange15.ShapeOffset = -4.0!
        ArcScaleRange15.StartThickness = 22.0!
        ArcScaleRange15.StartValue = 66.0!
        Me.ArcScaleComponent3.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {ArcScaleRange13, ArcScaleRange14, ArcScaleRange15})
        Me.ArcScaleComponent3.StartAngle = -180.0!
        Me.ArcScaleComponent3.Value = 80.0!
        '
        'ArcScaleNeedleComponent3
        '
        Me.ArcScaleNeedleComponent3.ArcScale = Me.ArcScaleComponent3
        Me.ArcScaleNeedleComponent3.EndOffset = 8.0!
        Me.ArcScaleNeedleComponent3.Name = "needle"
        Me.ArcScaleNeedleComponent3.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.SimpleThin2
        Me.ArcScaleNeedleComponent3.StartOffset = -6.0!
        Me.ArcScaleNeedleComponent3.ZOrder = -50
        '
        'ucCALVAVO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpCALVAVO)
        Me.Name = "ucCALVAVO"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Size = New System.Drawing.Size(345, 152)
        Me.tlpCALVAVO.ResumeLayout(False)
        Me.tlpCALVAVO.PerformLayout()
        CType(Me.cgSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ascSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cgTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CircularGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleBackgroundLayerComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpCALVAVO As TableLayoutPanel
    Friend WithEvents lblPlanned_real_speed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime_compared_to_planned As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CircularGauge1 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Private WithEvents ArcScaleBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent
    Private WithEvents ArcScaleComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleNeedleComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Friend WithEvents CircularGauge2 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Private WithEvents ArcScaleBackgroundLayerComponent3 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent
    Private WithEvents ArcScaleComponent3 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleNeedleComponent3 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Friend WithEvents gcSpeed As DevExpress.XtraGauges.Win.GaugeControl
    Private WithEvents ascSpeed As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleNeedleComponent4 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Friend WithEvents cgSpeed As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents gcTime As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents cgTime As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Private WithEvents ArcScaleNeedleComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Private WithEvents ArcScaleComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent

End Class
