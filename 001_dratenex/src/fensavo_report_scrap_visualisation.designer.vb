Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_scrap_visualisation
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel2 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SecondaryAxisY1 As DevExpress.XtraCharts.SecondaryAxisY = New DevExpress.XtraCharts.SecondaryAxisY()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim SideBySideBarSeriesLabel3 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel4 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView2 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim SideBySideBarSeriesLabel5 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram5 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SecondaryAxisY2 As DevExpress.XtraCharts.SecondaryAxisY = New DevExpress.XtraCharts.SecondaryAxisY()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView3 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim SideBySideBarSeriesLabel6 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram6 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SecondaryAxisY3 As DevExpress.XtraCharts.SecondaryAxisY = New DevExpress.XtraCharts.SecondaryAxisY()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView4 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim SideBySideBarSeriesLabel7 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_scrap_visualisation))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghScrapPerMachine = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblScrapPerMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrChart2 = New DevExpress.XtraReports.UI.XRChart()
        Me.ghScrapPerMachineAltUnit = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChart1 = New DevExpress.XtraReports.UI.XRChart()
        Me.lblScrapPerMachineAltUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghScrapCost = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChart4 = New DevExpress.XtraReports.UI.XRChart()
        Me.lblScrapCost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghTargetPerMachine = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblTargetResultPerMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrChart3 = New DevExpress.XtraReports.UI.XRChart()
        Me.ghScrapReason = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblScrapReason = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrChart5 = New DevExpress.XtraReports.UI.XRChart()
        Me.ghScrapReasonAltUnit = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrChart6 = New DevExpress.XtraReports.UI.XRChart()
        Me.lblScrapReasonAltUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.q_green_limit_calculated = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me.XrChart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SecondaryAxisY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SecondaryAxisY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SecondaryAxisY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCreated_date, Me.lblTitle, Me.XrPageInfo1, Me.XrLine1, Me.lblCompany, Me.lblTitle_extra, Me.XrPictureBox1})
        Me.PageHeader.Name = "PageHeader"
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(622.6201!, 0.0!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(134.3799!, 17.79165!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 37.99998!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(746.9999!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "kassationsrapport - visualisation"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(695.1501!, 74.54163!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(61.84998!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-06!, 97.54168!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(767.0!, 2.0!)
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 74.54166!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(685.15!, 22.99999!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(362.2086!, 17.79165!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.XrPictureBox1.ImageUrl = "images\Fensavo_separerad.png"
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(38.0!, 38.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDate, Me.lblShift, Me.lblCategory, Me.lblDepartment, Me.XrLine8, Me.lblZone})
        Me.GroupHeader1.HeightF = 77.0834!
        Me.GroupHeader1.Level = 6
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(9.999379!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(746.9999!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(388.6475!, 50.00006!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(368.3516!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: ? - ?"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(388.6475!, 25.00003!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(368.3519!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDepartment
        '
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(9.999379!, 25.00003!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine8
        '
        Me.XrLine8.LineWidth = 2.0!
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.00006!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(9.999379!, 50.00006!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ghScrapPerMachine
        '
        Me.ghScrapPerMachine.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.lblScrapPerMachine, Me.XrChart2})
        Me.ghScrapPerMachine.HeightF = 360.0!
        Me.ghScrapPerMachine.KeepTogether = True
        Me.ghScrapPerMachine.Level = 5
        Me.ghScrapPerMachine.Name = "ghScrapPerMachine"
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58333!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'lblScrapPerMachine
        '
        Me.lblScrapPerMachine.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapPerMachine.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.lblScrapPerMachine.Multiline = True
        Me.lblScrapPerMachine.Name = "lblScrapPerMachine"
        Me.lblScrapPerMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrapPerMachine.SizeF = New System.Drawing.SizeF(747.0002!, 29.58333!)
        Me.lblScrapPerMachine.StylePriority.UseFont = False
        Me.lblScrapPerMachine.StylePriority.UseTextAlignment = False
        Me.lblScrapPerMachine.Text = "scrap per machine"
        Me.lblScrapPerMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrChart2
        '
        Me.XrChart2.BorderColor = System.Drawing.Color.Black
        Me.XrChart2.Borders = DevExpress.XtraPrinting.BorderSide.None
        XyDiagram1.AxisX.Label.Angle = 45
        XyDiagram1.AxisX.Label.ResolveOverlappingOptions.AllowHide = False
        XyDiagram1.AxisX.QualitativeScaleOptions.AutoGrid = False
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram1.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram1.DefaultPane.EnableAxisYScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram1.DefaultPane.EnableAxisYZooming = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart2.Diagram = XyDiagram1
        Me.XrChart2.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66666!)
        Me.XrChart2.Name = "XrChart2"
        Me.XrChart2.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart2.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.XrChart2.SeriesTemplate.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.machine_description"
        Me.XrChart2.SeriesTemplate.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_qty] <> 0.0"
        SideBySideBarSeriesLabel1.TextPattern = "{V:N0}"
        Me.XrChart2.SeriesTemplate.Label = SideBySideBarSeriesLabel1
        Me.XrChart2.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.scrap_qty])"
        Me.XrChart2.SeriesTemplate.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart2.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Me.XrChart2.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.XrChart2.SeriesTemplate.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.scrap_qty"
        Me.XrChart2.SizeF = New System.Drawing.SizeF(767.0!, 328.3333!)
        '
        'ghScrapPerMachineAltUnit
        '
        Me.ghScrapPerMachineAltUnit.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart1, Me.lblScrapPerMachineAltUnit, Me.XrLine2})
        Me.ghScrapPerMachineAltUnit.HeightF = 360.0!
        Me.ghScrapPerMachineAltUnit.KeepTogether = True
        Me.ghScrapPerMachineAltUnit.Level = 4
        Me.ghScrapPerMachineAltUnit.Name = "ghScrapPerMachineAltUnit"
        '
        'XrChart1
        '
        Me.XrChart1.BorderColor = System.Drawing.Color.Black
        Me.XrChart1.Borders = DevExpress.XtraPrinting.BorderSide.None
        XyDiagram2.AxisX.Label.Angle = 45
        XyDiagram2.AxisX.Label.ResolveOverlappingOptions.AllowHide = False
        XyDiagram2.AxisX.QualitativeScaleOptions.AutoGrid = False
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram2.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram2.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram2.DefaultPane.EnableAxisYScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram2.DefaultPane.EnableAxisYZooming = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart1.Diagram = XyDiagram2
        Me.XrChart1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66669!)
        Me.XrChart1.Name = "XrChart1"
        Me.XrChart1.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.XrChart1.SeriesTemplate.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.machine_description"
        Me.XrChart1.SeriesTemplate.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_qty_alt_unit] <> 0.0"
        SideBySideBarSeriesLabel2.TextPattern = "{V:N0}"
        Me.XrChart1.SeriesTemplate.Label = SideBySideBarSeriesLabel2
        Me.XrChart1.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.scrap_qty_alt_unit])"
        Me.XrChart1.SeriesTemplate.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart1.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Me.XrChart1.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.XrChart1.SeriesTemplate.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.scrap_qty_alt_unit"
        Me.XrChart1.SizeF = New System.Drawing.SizeF(767.0!, 328.3333!)
        '
        'lblScrapPerMachineAltUnit
        '
        Me.lblScrapPerMachineAltUnit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapPerMachineAltUnit.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.lblScrapPerMachineAltUnit.Multiline = True
        Me.lblScrapPerMachineAltUnit.Name = "lblScrapPerMachineAltUnit"
        Me.lblScrapPerMachineAltUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrapPerMachineAltUnit.SizeF = New System.Drawing.SizeF(747.0002!, 29.58333!)
        Me.lblScrapPerMachineAltUnit.StylePriority.UseFont = False
        Me.lblScrapPerMachineAltUnit.StylePriority.UseTextAlignment = False
        Me.lblScrapPerMachineAltUnit.Text = "scrap per machine alt unit"
        Me.lblScrapPerMachineAltUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58333!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'ghScrapCost
        '
        Me.ghScrapCost.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart4, Me.lblScrapCost, Me.XrLine5})
        Me.ghScrapCost.HeightF = 360.0!
        Me.ghScrapCost.KeepTogether = True
        Me.ghScrapCost.Level = 2
        Me.ghScrapCost.Name = "ghScrapCost"
        '
        'XrChart4
        '
        Me.XrChart4.BorderColor = System.Drawing.Color.Black
        Me.XrChart4.Borders = DevExpress.XtraPrinting.BorderSide.None
        XyDiagram3.AxisX.Label.Angle = 45
        XyDiagram3.AxisX.Label.ResolveOverlappingOptions.AllowHide = False
        XyDiagram3.AxisX.QualitativeScaleOptions.AutoGrid = False
        XyDiagram3.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram3.AxisY.Label.TextPattern = "{V:C0}"
        XyDiagram3.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram3.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram3.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram3.DefaultPane.EnableAxisYScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram3.DefaultPane.EnableAxisYZooming = DevExpress.Utils.DefaultBoolean.[False]
        SecondaryAxisY1.AxisID = 0
        SecondaryAxisY1.Label.TextPattern = "{V:0%}"
        SecondaryAxisY1.Name = "percent"
        SecondaryAxisY1.Title.Visibility = DevExpress.Utils.DefaultBoolean.[Default]
        SecondaryAxisY1.VisibleInPanesSerializable = "-1"
        XyDiagram3.SecondaryAxesY.AddRange(New DevExpress.XtraCharts.SecondaryAxisY() {SecondaryAxisY1})
        Me.XrChart4.Diagram = XyDiagram3
        Me.XrChart4.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66669!)
        Me.XrChart4.Name = "XrChart4"
        Me.XrChart4.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Series1.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.machine_description"
        Series1.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_cost] > 0.0 And [report_data" &
    "_machine_hours_view_machine_scrap.total_cost_percent] > 0.0"
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        Series1.Name = "Series 4"
        Series1.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.total_cost_percent])"
        Series1.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.total_cost_percent"
        SideBySideBarSeriesView1.AxisYName = "percent"
        SideBySideBarSeriesView1.BarWidth = 0.1R
        SideBySideBarSeriesView1.Border.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SideBySideBarSeriesView1.Border.Thickness = 4
        SideBySideBarSeriesView1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        SideBySideBarSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Series1.View = SideBySideBarSeriesView1
        Me.XrChart4.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.XrChart4.SeriesTemplate.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.machine_description"
        Me.XrChart4.SeriesTemplate.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_cost] > 0.0 And [report_data" &
    "_machine_hours_view_machine_scrap.total_cost_percent] > 0.0"
        SideBySideBarSeriesLabel3.TextPattern = "{V:C0}"
        Me.XrChart4.SeriesTemplate.Label = SideBySideBarSeriesLabel3
        Me.XrChart4.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.scrap_cost])"
        Me.XrChart4.SeriesTemplate.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart4.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Me.XrChart4.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.XrChart4.SeriesTemplate.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.scrap_cost"
        Me.XrChart4.SizeF = New System.Drawing.SizeF(767.0!, 328.3333!)
        '
        'lblScrapCost
        '
        Me.lblScrapCost.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapCost.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.lblScrapCost.Multiline = True
        Me.lblScrapCost.Name = "lblScrapCost"
        Me.lblScrapCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrapCost.SizeF = New System.Drawing.SizeF(747.0002!, 29.58333!)
        Me.lblScrapCost.StylePriority.UseFont = False
        Me.lblScrapCost.StylePriority.UseTextAlignment = False
        Me.lblScrapCost.Text = "scrap cost"
        Me.lblScrapCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2.0!
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58333!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'ghTargetPerMachine
        '
        Me.ghTargetPerMachine.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.lblTargetResultPerMachine, Me.XrChart3})
        Me.ghTargetPerMachine.HeightF = 360.0!
        Me.ghTargetPerMachine.KeepTogether = True
        Me.ghTargetPerMachine.Level = 3
        Me.ghTargetPerMachine.Name = "ghTargetPerMachine"
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2.0!
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58333!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'lblTargetResultPerMachine
        '
        Me.lblTargetResultPerMachine.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTargetResultPerMachine.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.lblTargetResultPerMachine.Multiline = True
        Me.lblTargetResultPerMachine.Name = "lblTargetResultPerMachine"
        Me.lblTargetResultPerMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTargetResultPerMachine.SizeF = New System.Drawing.SizeF(747.0002!, 29.58333!)
        Me.lblTargetResultPerMachine.StylePriority.UseFont = False
        Me.lblTargetResultPerMachine.StylePriority.UseTextAlignment = False
        Me.lblTargetResultPerMachine.Text = "target result per machine"
        Me.lblTargetResultPerMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrChart3
        '
        Me.XrChart3.BorderColor = System.Drawing.Color.Black
        Me.XrChart3.Borders = DevExpress.XtraPrinting.BorderSide.None
        XyDiagram4.AxisX.Label.Angle = 45
        XyDiagram4.AxisX.Label.ResolveOverlappingOptions.AllowHide = False
        XyDiagram4.AxisX.Label.ResolveOverlappingOptions.MinIndent = 3
        XyDiagram4.AxisX.QualitativeScaleOptions.AutoGrid = False
        XyDiagram4.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.Label.TextPattern = "{V:0%}"
        XyDiagram4.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram4.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram4.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram4.DefaultPane.EnableAxisYScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram4.DefaultPane.EnableAxisYZooming = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart3.Diagram = XyDiagram4
        Me.XrChart3.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66669!)
        Me.XrChart3.Name = "XrChart3"
        Me.XrChart3.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Series2.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.machine_description"
        Series2.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_qty] <> 0.0"
        SideBySideBarSeriesLabel4.TextPattern = "{V:0.00%}"
        Series2.Label = SideBySideBarSeriesLabel4
        Series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        Series2.Name = "limit"
        Series2.QualitativeSummaryOptions.SummaryFunction = "MAX([report_data_machine_hours_view_machine_scrap.q_green_limit_calculated])"
        Series2.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.q_green_limit_calculated"
        SideBySideBarSeriesView2.BarWidth = 0.2R
        SideBySideBarSeriesView2.Color = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(165, Byte), Integer))
        SideBySideBarSeriesView2.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid
        Series2.View = SideBySideBarSeriesView2
        Me.XrChart3.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.XrChart3.SeriesTemplate.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.machine_description"
        Me.XrChart3.SeriesTemplate.ColorDataMember = "report_data_machine_hours_view_machine_scrap.machine_q_color"
        Me.XrChart3.SeriesTemplate.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_qty] <> 0.0"
        SideBySideBarSeriesLabel5.TextPattern = "{V:0.00%}"
        Me.XrChart3.SeriesTemplate.Label = SideBySideBarSeriesLabel5
        Me.XrChart3.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.machine_q_percent])"
        Me.XrChart3.SeriesTemplate.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart3.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Me.XrChart3.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.XrChart3.SeriesTemplate.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.machine_q_percent"
        Me.XrChart3.SizeF = New System.Drawing.SizeF(767.0!, 328.3333!)
        '
        'ghScrapReason
        '
        Me.ghScrapReason.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine6, Me.lblScrapReason, Me.XrChart5})
        Me.ghScrapReason.HeightF = 360.0!
        Me.ghScrapReason.KeepTogether = True
        Me.ghScrapReason.Level = 1
        Me.ghScrapReason.Name = "ghScrapReason"
        '
        'XrLine6
        '
        Me.XrLine6.LineWidth = 2.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58333!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'lblScrapReason
        '
        Me.lblScrapReason.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapReason.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.lblScrapReason.Multiline = True
        Me.lblScrapReason.Name = "lblScrapReason"
        Me.lblScrapReason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrapReason.SizeF = New System.Drawing.SizeF(747.0002!, 29.58333!)
        Me.lblScrapReason.StylePriority.UseFont = False
        Me.lblScrapReason.StylePriority.UseTextAlignment = False
        Me.lblScrapReason.Text = "scrap reason"
        Me.lblScrapReason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrChart5
        '
        Me.XrChart5.BorderColor = System.Drawing.Color.Black
        Me.XrChart5.Borders = DevExpress.XtraPrinting.BorderSide.None
        XyDiagram5.AxisX.Label.Angle = 45
        XyDiagram5.AxisX.Label.ResolveOverlappingOptions.AllowHide = False
        XyDiagram5.AxisX.QualitativeScaleOptions.AutoGrid = False
        XyDiagram5.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram5.AxisY.Label.TextPattern = "{V}"
        XyDiagram5.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram5.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram5.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram5.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram5.DefaultPane.EnableAxisYScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram5.DefaultPane.EnableAxisYZooming = DevExpress.Utils.DefaultBoolean.[False]
        SecondaryAxisY2.AxisID = 0
        SecondaryAxisY2.Label.TextPattern = "{V:0%}"
        SecondaryAxisY2.Name = "percent"
        SecondaryAxisY2.Title.Visibility = DevExpress.Utils.DefaultBoolean.[Default]
        SecondaryAxisY2.VisibleInPanesSerializable = "-1"
        XyDiagram5.SecondaryAxesY.AddRange(New DevExpress.XtraCharts.SecondaryAxisY() {SecondaryAxisY2})
        Me.XrChart5.Diagram = XyDiagram5
        Me.XrChart5.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66669!)
        Me.XrChart5.Name = "XrChart5"
        Me.XrChart5.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Series3.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.scrap_description"
        Series3.FilterString = "[report_data_machine_hours_view_machine_scrap.total_quantity_percent] > 0.0"
        Series3.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        Series3.Name = "Series 4"
        Series3.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.total_quantity_percent])"
        Series3.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.total_quantity_percent"
        SideBySideBarSeriesView3.AxisYName = "percent"
        SideBySideBarSeriesView3.BarWidth = 0.1R
        SideBySideBarSeriesView3.Border.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SideBySideBarSeriesView3.Border.Thickness = 4
        SideBySideBarSeriesView3.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        SideBySideBarSeriesView3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Series3.View = SideBySideBarSeriesView3
        Me.XrChart5.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        Me.XrChart5.SeriesTemplate.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.scrap_description"
        Me.XrChart5.SeriesTemplate.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_qty] <> 0.0"
        SideBySideBarSeriesLabel6.TextPattern = "{V:N0}"
        Me.XrChart5.SeriesTemplate.Label = SideBySideBarSeriesLabel6
        Me.XrChart5.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.scrap_qty])"
        Me.XrChart5.SeriesTemplate.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart5.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Me.XrChart5.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.XrChart5.SeriesTemplate.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.scrap_qty"
        Me.XrChart5.SizeF = New System.Drawing.SizeF(767.0!, 328.3333!)
        '
        'ghScrapReasonAltUnit
        '
        Me.ghScrapReasonAltUnit.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart6, Me.lblScrapReasonAltUnit, Me.XrLine7})
        Me.ghScrapReasonAltUnit.HeightF = 360.0!
        Me.ghScrapReasonAltUnit.KeepTogether = True
        Me.ghScrapReasonAltUnit.Name = "ghScrapReasonAltUnit"
        '
        'XrChart6
        '
        Me.XrChart6.BorderColor = System.Drawing.Color.Black
        Me.XrChart6.Borders = DevExpress.XtraPrinting.BorderSide.None
        XyDiagram6.AxisX.Label.Angle = 45
        XyDiagram6.AxisX.Label.ResolveOverlappingOptions.AllowHide = False
        XyDiagram6.AxisX.QualitativeScaleOptions.AutoGrid = False
        XyDiagram6.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram6.AxisY.Label.TextPattern = "{V}"
        XyDiagram6.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram6.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram6.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram6.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram6.DefaultPane.EnableAxisYScrolling = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram6.DefaultPane.EnableAxisYZooming = DevExpress.Utils.DefaultBoolean.[False]
        SecondaryAxisY3.AxisID = 0
        SecondaryAxisY3.Label.TextPattern = "{V:0%}"
        SecondaryAxisY3.Name = "percent"
        SecondaryAxisY3.Title.Visibility = DevExpress.Utils.DefaultBoolean.[Default]
        SecondaryAxisY3.VisibleInPanesSerializable = "-1"
        XyDiagram6.SecondaryAxesY.AddRange(New DevExpress.XtraCharts.SecondaryAxisY() {SecondaryAxisY3})
        Me.XrChart6.Diagram = XyDiagram6
        Me.XrChart6.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrChart6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66656!)
        Me.XrChart6.Name = "XrChart6"
        Me.XrChart6.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Series4.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.scrap_description"
        Series4.FilterString = "[report_data_machine_hours_view_machine_scrap.total_quantity_percent] > 0.0"
        Series4.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        Series4.Name = "Series 4"
        Series4.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.total_quantity_percent])"
        Series4.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.total_quantity_percent"
        SideBySideBarSeriesView4.AxisYName = "percent"
        SideBySideBarSeriesView4.BarWidth = 0.1R
        SideBySideBarSeriesView4.Border.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SideBySideBarSeriesView4.Border.Thickness = 4
        SideBySideBarSeriesView4.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        SideBySideBarSeriesView4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Series4.View = SideBySideBarSeriesView4
        Me.XrChart6.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series4}
        Me.XrChart6.SeriesTemplate.ArgumentDataMember = "report_data_machine_hours_view_machine_scrap.scrap_description"
        Me.XrChart6.SeriesTemplate.FilterString = "[report_data_machine_hours_view_machine_scrap.scrap_qty_alt_unit] <> 0.0"
        SideBySideBarSeriesLabel7.TextPattern = "{V:N0}"
        Me.XrChart6.SeriesTemplate.Label = SideBySideBarSeriesLabel7
        Me.XrChart6.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([report_data_machine_hours_view_machine_scrap.scrap_qty_alt_unit])"
        Me.XrChart6.SeriesTemplate.SeriesDataMember = "report_data_machine_hours_view_machine_scrap.company_id"
        Me.XrChart6.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Me.XrChart6.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.XrChart6.SeriesTemplate.ValueDataMembersSerializable = "report_data_machine_hours_view_machine_scrap.scrap_qty_alt_unit"
        Me.XrChart6.SizeF = New System.Drawing.SizeF(767.0!, 328.3334!)
        '
        'lblScrapReasonAltUnit
        '
        Me.lblScrapReasonAltUnit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrapReasonAltUnit.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 0.0!)
        Me.lblScrapReasonAltUnit.Multiline = True
        Me.lblScrapReasonAltUnit.Name = "lblScrapReasonAltUnit"
        Me.lblScrapReasonAltUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrapReasonAltUnit.SizeF = New System.Drawing.SizeF(747.0002!, 29.58333!)
        Me.lblScrapReasonAltUnit.StylePriority.UseFont = False
        Me.lblScrapReasonAltUnit.StylePriority.UseTextAlignment = False
        Me.lblScrapReasonAltUnit.Text = "scrap reason alt unit"
        Me.lblScrapReasonAltUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine7
        '
        Me.XrLine7.LineWidth = 2.0!
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58333!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'q_green_limit_calculated
        '
        Me.q_green_limit_calculated.DataMember = "report_data_machine_hours_view_machine_scrap"
        Me.q_green_limit_calculated.Expression = "(100 - [q_green_limit])/100"
        Me.q_green_limit_calculated.FieldType = DevExpress.XtraReports.UI.FieldType.[Double]
        Me.q_green_limit_calculated.Name = "q_green_limit_calculated"
        '
        'fensavo_report_scrap_visualisation
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.PageHeader, Me.GroupHeader1, Me.ghScrapPerMachine, Me.ghScrapPerMachineAltUnit, Me.ghScrapCost, Me.ghTargetPerMachine, Me.ghScrapReason, Me.ghScrapReasonAltUnit})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.q_green_limit_calculated})
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(30, 28, 30, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SecondaryAxisY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SecondaryAxisY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SecondaryAxisY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghScrapPerMachine As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblScrapPerMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrChart2 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents ghScrapPerMachineAltUnit As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghScrapCost As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghTargetPerMachine As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents lblScrapPerMachineAltUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrChart4 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents lblScrapCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblTargetResultPerMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrChart3 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents ghScrapReason As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblScrapReason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrChart5 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents ghScrapReasonAltUnit As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrChart6 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents lblScrapReasonAltUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents q_green_limit_calculated As DevExpress.XtraReports.UI.CalculatedField
End Class
