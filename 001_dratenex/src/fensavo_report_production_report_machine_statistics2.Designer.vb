<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_production_report_machine_statistics2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_production_report_machine_statistics2))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ghSelection = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMtbf_stops = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMdt_stops = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblMTBS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblMST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStop_quantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRuntime = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMTBF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMDT = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghStop_reason = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMdt_stop_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMtbf_stop_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_reason = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_qty2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghMachine_sort = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMtbs_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMst_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStop_reason_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellMDT_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.celMTBF_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghLine = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrLabel1, Me.XrLabel2, Me.XrLabel4})
        Me.Detail.HeightF = 26.04167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(469.9294!, 0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(237.2941!, 25.0!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell12})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 11.5R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[mst_hh_mm]")})
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell8.Weight = 0.19625222171522408R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_qty]")})
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell10.Weight = 0.1222861117428926R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_time_hh_mm]")})
        Me.XrTableCell12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell12.Weight = 0.2608241657577217R
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_reason]")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(78.35419!, 25.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_description]")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(78.3542!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(312.8405!, 25.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[mdt_hh_mm]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1042.75!, 0.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(56.24976!, 25.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.XrLabel4.Summary = XrSummary1
        Me.XrLabel4.Text = "cellMDT_sum"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ghSelection
        '
        Me.ghSelection.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCategory, Me.lblMachine, Me.XrLine2, Me.lblZone, Me.lblDepartment, Me.lblDate, Me.lblShift})
        Me.ghSelection.HeightF = 77.0833!
        Me.ghSelection.Level = 4
        Me.ghSelection.Name = "ghSelection"
        '
        'lblCategory
        '
        Me.lblCategory.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(441.9999!, 24.99997!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(325.0001!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine
        '
        Me.lblMachine.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblMachine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 49.99997!)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine.SizeF = New System.Drawing.SizeF(441.9999!, 25.0!)
        Me.lblMachine.StylePriority.UseFont = False
        Me.lblMachine.StylePriority.UseTextAlignment = False
        Me.lblMachine.Text = "Maskin: 100 - B200"
        Me.lblMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 74.99997!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.083328!)
        '
        'lblZone
        '
        Me.lblZone.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(767.0!, 24.99997!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(341.9999!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDepartment
        '
        Me.lblDepartment.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 24.99997!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(441.9999!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(767.0!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(441.9999!, 49.99997!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(441.9999!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: 0 - 999"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblCreated_date, Me.XrLine1, Me.XrPageInfo1, Me.lblCompany, Me.lblTitle, Me.lblTitle_extra})
        Me.PageHeader.Name = "PageHeader"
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
        'lblCreated_date
        '
        Me.lblCreated_date.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(714.2081!, 0.0!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(394.7917!, 17.79166!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.91666!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1065.25!, 74.91665!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(43.75!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCompany
        '
        Me.lblCompany.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 74.91665!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(713.2501!, 23.0!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.37501!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1109.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Production report machine"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(714.2081!, 17.79165!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghHeaders
        '
        Me.ghHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMtbf_stops, Me.lblMdt_stops, Me.XrTable1, Me.lblRuntime, Me.lblT, Me.lblMTBF, Me.lblMDT})
        Me.ghHeaders.HeightF = 26.04167!
        Me.ghHeaders.Level = 3
        Me.ghHeaders.Name = "ghHeaders"
        Me.ghHeaders.RepeatEveryPage = True
        '
        'lblMtbf_stops
        '
        Me.lblMtbf_stops.LocationFloat = New DevExpress.Utils.PointFloat(802.0151!, 0.0!)
        Me.lblMtbf_stops.Multiline = True
        Me.lblMtbf_stops.Name = "lblMtbf_stops"
        Me.lblMtbf_stops.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMtbf_stops.SizeF = New System.Drawing.SizeF(87.03467!, 25.0!)
        Me.lblMtbf_stops.StylePriority.UseTextAlignment = False
        Me.lblMtbf_stops.Text = "mtbf stopp"
        Me.lblMtbf_stops.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMdt_stops
        '
        Me.lblMdt_stops.LocationFloat = New DevExpress.Utils.PointFloat(945.2996!, 0.0!)
        Me.lblMdt_stops.Multiline = True
        Me.lblMdt_stops.Name = "lblMdt_stops"
        Me.lblMdt_stops.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMdt_stops.SizeF = New System.Drawing.SizeF(97.45044!, 25.0!)
        Me.lblMdt_stops.StylePriority.UseTextAlignment = False
        Me.lblMdt_stops.Text = "Mdt stopp"
        Me.lblMdt_stops.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable1
        '
        Me.XrTable1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(682.2234!, 25.0!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.cellDescription, Me.lblMTBS, Me.lblMST, Me.lblStop_quantity, Me.XrTableCell4})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Maskin ID"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell1.Weight = 0.8734267931914255R
        '
        'cellDescription
        '
        Me.cellDescription.Name = "cellDescription"
        Me.cellDescription.StylePriority.UseTextAlignment = False
        Me.cellDescription.Text = "Maskin Namn"
        Me.cellDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDescription.Weight = 1.8643879625046096R
        '
        'lblMTBS
        '
        Me.lblMTBS.Name = "lblMTBS"
        Me.lblMTBS.StylePriority.UseTextAlignment = False
        Me.lblMTBS.Text = "MTBS"
        Me.lblMTBS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblMTBS.Weight = 0.5510318441530808R
        '
        'lblMST
        '
        Me.lblMST.Name = "lblMST"
        Me.lblMST.StylePriority.UseTextAlignment = False
        Me.lblMST.Text = "MST"
        Me.lblMST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblMST.Weight = 0.562551953483078R
        '
        'lblStop_quantity
        '
        Me.lblStop_quantity.Name = "lblStop_quantity"
        Me.lblStop_quantity.StylePriority.UseTextAlignment = False
        Me.lblStop_quantity.Text = "stopp"
        Me.lblStop_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblStop_quantity.Weight = 0.35052968321859457R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Stopp time"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell4.Weight = 0.5726799936849164R
        '
        'lblRuntime
        '
        Me.lblRuntime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRuntime.LocationFloat = New DevExpress.Utils.PointFloat(682.2234!, 0.0!)
        Me.lblRuntime.Name = "lblRuntime"
        Me.lblRuntime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRuntime.SizeF = New System.Drawing.SizeF(78.12518!, 25.0!)
        Me.lblRuntime.StylePriority.UseFont = False
        Me.lblRuntime.StylePriority.UseTextAlignment = False
        Me.lblRuntime.Text = "Runtime"
        Me.lblRuntime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.LocationFloat = New DevExpress.Utils.PointFloat(760.3486!, 0.0!)
        Me.lblT.Name = "lblT"
        Me.lblT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT.SizeF = New System.Drawing.SizeF(41.66644!, 25.0!)
        Me.lblT.StylePriority.UseFont = False
        Me.lblT.StylePriority.UseTextAlignment = False
        Me.lblT.Text = "T%"
        Me.lblT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMTBF
        '
        Me.lblMTBF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTBF.LocationFloat = New DevExpress.Utils.PointFloat(889.0497!, 0.0!)
        Me.lblMTBF.Name = "lblMTBF"
        Me.lblMTBF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMTBF.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.lblMTBF.StylePriority.UseFont = False
        Me.lblMTBF.StylePriority.UseTextAlignment = False
        Me.lblMTBF.Text = "MTBF"
        Me.lblMTBF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMDT
        '
        Me.lblMDT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMDT.LocationFloat = New DevExpress.Utils.PointFloat(1042.75!, 0.0!)
        Me.lblMDT.Name = "lblMDT"
        Me.lblMDT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMDT.SizeF = New System.Drawing.SizeF(56.24976!, 25.0!)
        Me.lblMDT.StylePriority.UseFont = False
        Me.lblMDT.StylePriority.UseTextAlignment = False
        Me.lblMDT.Text = "MDT"
        Me.lblMDT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghStop_reason
        '
        Me.ghStop_reason.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMdt_stop_qty, Me.lblMtbf_stop_qty, Me.lblStop_reason, Me.lblHH_mm3, Me.lblHH_mm2, Me.lblHH_mm1, Me.lblHH_mm4, Me.lblStop_qty2, Me.lblHH_mm6, Me.lblHH_mm5})
        Me.ghStop_reason.HeightF = 23.00003!
        Me.ghStop_reason.Level = 2
        Me.ghStop_reason.Name = "ghStop_reason"
        Me.ghStop_reason.RepeatEveryPage = True
        '
        'lblMdt_stop_qty
        '
        Me.lblMdt_stop_qty.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMdt_stop_qty.LocationFloat = New DevExpress.Utils.PointFloat(971.4512!, 0.0!)
        Me.lblMdt_stop_qty.Name = "lblMdt_stop_qty"
        Me.lblMdt_stop_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMdt_stop_qty.SizeF = New System.Drawing.SizeF(71.29901!, 23.0!)
        Me.lblMdt_stop_qty.StylePriority.UseFont = False
        Me.lblMdt_stop_qty.StylePriority.UseTextAlignment = False
        Me.lblMdt_stop_qty.Text = "antal"
        Me.lblMdt_stop_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMtbf_stop_qty
        '
        Me.lblMtbf_stop_qty.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMtbf_stop_qty.LocationFloat = New DevExpress.Utils.PointFloat(802.0151!, 0.0!)
        Me.lblMtbf_stop_qty.Name = "lblMtbf_stop_qty"
        Me.lblMtbf_stop_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMtbf_stop_qty.SizeF = New System.Drawing.SizeF(87.03461!, 23.0!)
        Me.lblMtbf_stop_qty.StylePriority.UseFont = False
        Me.lblMtbf_stop_qty.StylePriority.UseTextAlignment = False
        Me.lblMtbf_stop_qty.Text = "antal"
        Me.lblMtbf_stop_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStop_reason
        '
        Me.lblStop_reason.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.lblStop_reason.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_reason.SizeF = New System.Drawing.SizeF(103.875!, 23.0!)
        Me.lblStop_reason.StylePriority.UseFont = False
        Me.lblStop_reason.StylePriority.UseTextAlignment = False
        Me.lblStop_reason.Text = "lblStop_reason"
        Me.lblStop_reason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblHH_mm3
        '
        Me.lblHH_mm3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm3.LocationFloat = New DevExpress.Utils.PointFloat(391.1947!, 0.0!)
        Me.lblHH_mm3.Name = "lblHH_mm3"
        Me.lblHH_mm3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm3.SizeF = New System.Drawing.SizeF(78.73459!, 23.0!)
        Me.lblHH_mm3.StylePriority.UseFont = False
        Me.lblHH_mm3.StylePriority.UseTextAlignment = False
        Me.lblHH_mm3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm2
        '
        Me.lblHH_mm2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm2.LocationFloat = New DevExpress.Utils.PointFloat(469.9293!, 0.00003178914!)
        Me.lblHH_mm2.Name = "lblHH_mm2"
        Me.lblHH_mm2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm2.SizeF = New System.Drawing.SizeF(80.38049!, 23.0!)
        Me.lblHH_mm2.StylePriority.UseFont = False
        Me.lblHH_mm2.StylePriority.UseTextAlignment = False
        Me.lblHH_mm2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm1
        '
        Me.lblHH_mm1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm1.LocationFloat = New DevExpress.Utils.PointFloat(600.3955!, 0.00003178914!)
        Me.lblHH_mm1.Name = "lblHH_mm1"
        Me.lblHH_mm1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm1.SizeF = New System.Drawing.SizeF(81.82788!, 23.0!)
        Me.lblHH_mm1.StylePriority.UseFont = False
        Me.lblHH_mm1.StylePriority.UseTextAlignment = False
        Me.lblHH_mm1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm4
        '
        Me.lblHH_mm4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm4.LocationFloat = New DevExpress.Utils.PointFloat(682.2234!, 0.00003178914!)
        Me.lblHH_mm4.Name = "lblHH_mm4"
        Me.lblHH_mm4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm4.SizeF = New System.Drawing.SizeF(78.12518!, 23.0!)
        Me.lblHH_mm4.StylePriority.UseFont = False
        Me.lblHH_mm4.StylePriority.UseTextAlignment = False
        Me.lblHH_mm4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStop_qty2
        '
        Me.lblStop_qty2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblStop_qty2.LocationFloat = New DevExpress.Utils.PointFloat(550.3098!, 0.00003178914!)
        Me.lblStop_qty2.Name = "lblStop_qty2"
        Me.lblStop_qty2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_qty2.SizeF = New System.Drawing.SizeF(50.08582!, 23.0!)
        Me.lblStop_qty2.StylePriority.UseFont = False
        Me.lblStop_qty2.StylePriority.UseTextAlignment = False
        Me.lblStop_qty2.Text = "antal"
        Me.lblStop_qty2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm6
        '
        Me.lblHH_mm6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm6.LocationFloat = New DevExpress.Utils.PointFloat(1042.75!, 0.0!)
        Me.lblHH_mm6.Name = "lblHH_mm6"
        Me.lblHH_mm6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm6.SizeF = New System.Drawing.SizeF(56.24976!, 23.0!)
        Me.lblHH_mm6.StylePriority.UseFont = False
        Me.lblHH_mm6.StylePriority.UseTextAlignment = False
        Me.lblHH_mm6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm5
        '
        Me.lblHH_mm5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm5.LocationFloat = New DevExpress.Utils.PointFloat(889.0497!, 0.0!)
        Me.lblHH_mm5.Name = "lblHH_mm5"
        Me.lblHH_mm5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm5.SizeF = New System.Drawing.SizeF(56.24982!, 23.0!)
        Me.lblHH_mm5.StylePriority.UseFont = False
        Me.lblHH_mm5.StylePriority.UseTextAlignment = False
        Me.lblHH_mm5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghMachine_sort
        '
        Me.ghMachine_sort.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel6, Me.XrTable3, Me.XrLabel3, Me.cellMDT_sum, Me.celMTBF_sum})
        Me.ghMachine_sort.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghMachine_sort.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.ghMachine_sort.HeightF = 25.0!
        Me.ghMachine_sort.Name = "ghMachine_sort"
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([mtbf_qty])")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(800.8632!, 0.0!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(88.18652!, 25.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel5.Summary = XrSummary2
        Me.XrLabel5.Text = "celMTBF_sum"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([mdt_qty])")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(945.2996!, 0.0!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(97.45044!, 25.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary3
        Me.XrLabel6.Text = "celMTBF_sum"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable3
        '
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(760.3486!, 25.0!)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.cellDescription_value, Me.cellMtbs_sum, Me.cellMst_sum, Me.XrTableCell16, Me.cellStop_reason_sum, Me.XrTableCell6})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 11.5R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell11.Weight = 0.6424789374820827R
        '
        'cellDescription_value
        '
        Me.cellDescription_value.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_description]")})
        Me.cellDescription_value.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellDescription_value.Name = "cellDescription_value"
        Me.cellDescription_value.StylePriority.UseFont = False
        Me.cellDescription_value.StylePriority.UseTextAlignment = False
        Me.cellDescription_value.Text = "cellDescription_value"
        Me.cellDescription_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDescription_value.Weight = 1.445432533801183R
        '
        'cellMtbs_sum
        '
        Me.cellMtbs_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([mtbs_hh_mm])")})
        Me.cellMtbs_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMtbs_sum.Name = "cellMtbs_sum"
        Me.cellMtbs_sum.StylePriority.UseFont = False
        Me.cellMtbs_sum.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:0:00}"
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMtbs_sum.Summary = XrSummary10
        Me.cellMtbs_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMtbs_sum.Weight = 0.4202276993434392R
        '
        'cellMst_sum
        '
        Me.cellMst_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([mst_hh_mm])")})
        Me.cellMst_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMst_sum.Name = "cellMst_sum"
        Me.cellMst_sum.StylePriority.UseFont = False
        Me.cellMst_sum.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:0:00}"
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMst_sum.Summary = XrSummary11
        Me.cellMst_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMst_sum.Weight = 0.4290123166997198R
        Me.cellMst_sum.WordWrap = False
        '
        'XrTableCell16
        '
        Me.XrTableCell16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_qty])")})
        Me.XrTableCell16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell16.Summary = XrSummary12
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell16.TextFormatString = "{0:#,0}"
        Me.XrTableCell16.Weight = 0.2673214891327038R
        '
        'cellStop_reason_sum
        '
        Me.cellStop_reason_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time_hh_mm])")})
        Me.cellStop_reason_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellStop_reason_sum.Name = "cellStop_reason_sum"
        Me.cellStop_reason_sum.StylePriority.UseFont = False
        Me.cellStop_reason_sum.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:0:00}"
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellStop_reason_sum.Summary = XrSummary4
        Me.cellStop_reason_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellStop_reason_sum.Weight = 0.436736781734636R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_seconds])")})
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell6.Summary = XrSummary5
        Me.XrTableCell6.Text = "runtime"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell6.Weight = 0.4169752775393637R
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_seconds])")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(760.3486!, 0.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(40.51434!, 25.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = XrSummary7
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel3.TextFormatString = "{0:0.0}"
        '
        'cellMDT_sum
        '
        Me.cellMDT_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([mdt_hh_mm])")})
        Me.cellMDT_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMDT_sum.LocationFloat = New DevExpress.Utils.PointFloat(1042.75!, 0.0!)
        Me.cellMDT_sum.Multiline = True
        Me.cellMDT_sum.Name = "cellMDT_sum"
        Me.cellMDT_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMDT_sum.SizeF = New System.Drawing.SizeF(56.24976!, 25.0!)
        Me.cellMDT_sum.StylePriority.UseFont = False
        Me.cellMDT_sum.StylePriority.UseTextAlignment = False
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMDT_sum.Summary = XrSummary6
        Me.cellMDT_sum.Text = "cellMDT_sum"
        Me.cellMDT_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celMTBF_sum
        '
        Me.celMTBF_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([mtbf_hh_mm])")})
        Me.celMTBF_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.celMTBF_sum.LocationFloat = New DevExpress.Utils.PointFloat(889.0497!, 0.0!)
        Me.celMTBF_sum.Multiline = True
        Me.celMTBF_sum.Name = "celMTBF_sum"
        Me.celMTBF_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celMTBF_sum.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.celMTBF_sum.StylePriority.UseFont = False
        Me.celMTBF_sum.StylePriority.UseTextAlignment = False
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.celMTBF_sum.Summary = XrSummary8
        Me.celMTBF_sum.Text = "celMTBF_sum"
        Me.celMTBF_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghLine
        '
        Me.ghLine.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3})
        Me.ghLine.HeightF = 2.083328!
        Me.ghLine.Level = 1
        Me.ghLine.Name = "ghLine"
        Me.ghLine.RepeatEveryPage = True
        '
        'XrLine3
        '
        Me.XrLine3.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0004927317!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.083328!)
        '
        'fensavo_report_production_report_machine_statistics2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ghSelection, Me.PageHeader, Me.ghHeaders, Me.ghStop_reason, Me.ghMachine_sort, Me.ghLine})
        Me.DataMember = "NewDataTable"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Version = "20.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ghSelection As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMTBS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStop_quantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRuntime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMTBF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMDT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghStop_reason As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblStop_reason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStop_qty2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghMachine_sort As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghLine As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMtbs_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMst_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStop_reason_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellMDT_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celMTBF_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMtbf_stops As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMdt_stops As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMdt_stop_qty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMtbf_stop_qty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox

End Class
