<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_time_per_stopreason_2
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
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_time_per_stopreason_2))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Top_margin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghReport_settings = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPart = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghSort = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSort_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSort = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStandard = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPercentage = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghDetail_settings = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCount = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRun_time_text = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_reason = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblSum_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghSort_stop_reason = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPercentage_real = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblRun_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lineRun_time = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghNote = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.gfSort = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSum_group = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_description]")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(129.8335!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(291.1482!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_reason]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(21.50018!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(108.3333!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time])")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(420.9817!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(95.8334!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary2
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel6.TextFormatString = "{0:0.00}"
        '
        'Top_margin
        '
        Me.Top_margin.HeightF = 30.0!
        Me.Top_margin.Name = "Top_margin"
        Me.Top_margin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Top_margin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.lblTitle, Me.XrPageInfo1, Me.lblCompany, Me.lblCreated_date, Me.XrLine1})
        Me.PageHeader.HeightF = 101.7916!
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
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(372.2083!, 17.79165!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0001033147!, 37.99998!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(766.9999!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Tidsfördelning stopporsaker per avdelning"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(706.6501!, 74.54163!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(60.34991!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.54166!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(706.6501!, 23.0!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(632.6202!, 0.0!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(134.3798!, 17.79165!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54165!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(767.0!, 4.249985!)
        '
        'ghReport_settings
        '
        Me.ghReport_settings.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPart, Me.lblTool_id, Me.lblShift, Me.lblCategory, Me.lblDepartment, Me.lblDate, Me.lblZone, Me.lblMachine, Me.XrLine2})
        Me.ghReport_settings.HeightF = 127.0833!
        Me.ghReport_settings.Level = 4
        Me.ghReport_settings.Name = "ghReport_settings"
        '
        'lblPart
        '
        Me.lblPart.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPart.LocationFloat = New DevExpress.Utils.PointFloat(21.50018!, 100.0!)
        Me.lblPart.Name = "lblPart"
        Me.lblPart.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart.SizeF = New System.Drawing.SizeF(378.648!, 25.0!)
        Me.lblPart.StylePriority.UseFont = False
        Me.lblPart.StylePriority.UseTextAlignment = False
        Me.lblPart.Text = "Part nr: 1- 12"
        Me.lblPart.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool_id
        '
        Me.lblTool_id.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool_id.LocationFloat = New DevExpress.Utils.PointFloat(400.1482!, 75.00003!)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool_id.SizeF = New System.Drawing.SizeF(366.8519!, 25.0!)
        Me.lblTool_id.StylePriority.UseFont = False
        Me.lblTool_id.StylePriority.UseTextAlignment = False
        Me.lblTool_id.Text = "Tool ID_ a -asd "
        Me.lblTool_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(21.50009!, 75.00003!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(378.648!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: ? - ?"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(400.1482!, 25.0!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(366.8519!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDepartment
        '
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(21.50009!, 25.00001!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(21.50009!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(745.4999!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(21.50009!, 50.00002!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine
        '
        Me.lblMachine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine.LocationFloat = New DevExpress.Utils.PointFloat(400.1482!, 49.99997!)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine.SizeF = New System.Drawing.SizeF(366.8519!, 25.0!)
        Me.lblMachine.StylePriority.UseFont = False
        Me.lblMachine.StylePriority.UseTextAlignment = False
        Me.lblMachine.Text = "Maskin: 100 - B200"
        Me.lblMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 125.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(766.9998!, 2.083336!)
        '
        'ghSort
        '
        Me.ghSort.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSort_description, Me.lblSort, Me.lblStandard, Me.lblPercentage})
        Me.ghSort.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghSort.HeightF = 23.0!
        Me.ghSort.Level = 2
        Me.ghSort.Name = "ghSort"
        '
        'lblSort_description
        '
        Me.lblSort_description.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_description]")})
        Me.lblSort_description.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSort_description.LocationFloat = New DevExpress.Utils.PointFloat(209.375!, 0.0!)
        Me.lblSort_description.Name = "lblSort_description"
        Me.lblSort_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSort_description.SizeF = New System.Drawing.SizeF(190.7732!, 23.0!)
        Me.lblSort_description.StylePriority.UseFont = False
        Me.lblSort_description.Text = "lblSort_description"
        '
        'lblSort
        '
        Me.lblSort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSort.LocationFloat = New DevExpress.Utils.PointFloat(129.8335!, 0.0!)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSort.SizeF = New System.Drawing.SizeF(55.58313!, 23.0!)
        Me.lblSort.StylePriority.UseFont = False
        Me.lblSort.StylePriority.UseTextAlignment = False
        Me.lblSort.Text = "lblSort"
        Me.lblSort.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblStandard
        '
        Me.lblStandard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandard.LocationFloat = New DevExpress.Utils.PointFloat(44.41684!, 0.0!)
        Me.lblStandard.Name = "lblStandard"
        Me.lblStandard.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStandard.SizeF = New System.Drawing.SizeF(85.41664!, 23.0!)
        Me.lblStandard.StylePriority.UseFont = False
        Me.lblStandard.Text = "lblStandard"
        '
        'lblPercentage
        '
        Me.lblPercentage.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumPercentage([stop_time])")})
        Me.lblPercentage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentage.LocationFloat = New DevExpress.Utils.PointFloat(516.8151!, 0.0!)
        Me.lblPercentage.Name = "lblPercentage"
        Me.lblPercentage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPercentage.SizeF = New System.Drawing.SizeF(73.9584!, 23.0!)
        Me.lblPercentage.StylePriority.UseFont = False
        Me.lblPercentage.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblPercentage.Summary = XrSummary1
        Me.lblPercentage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPercentage.TextFormatString = "{0:0.00}"
        Me.lblPercentage.Visible = False
        '
        'ghDetail_settings
        '
        Me.ghDetail_settings.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCount, Me.lblRun_time_text, Me.lblStop_time, Me.lblStop_reason, Me.XrLine3})
        Me.ghDetail_settings.HeightF = 25.08335!
        Me.ghDetail_settings.Level = 3
        Me.ghDetail_settings.Name = "ghDetail_settings"
        Me.ghDetail_settings.RepeatEveryPage = True
        '
        'lblCount
        '
        Me.lblCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.LocationFloat = New DevExpress.Utils.PointFloat(592.4167!, 0.0!)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCount.SizeF = New System.Drawing.SizeF(64.58331!, 23.0!)
        Me.lblCount.StylePriority.UseFont = False
        Me.lblCount.StylePriority.UseTextAlignment = False
        Me.lblCount.Text = "lblCount"
        Me.lblCount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblRun_time_text
        '
        Me.lblRun_time_text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRun_time_text.LocationFloat = New DevExpress.Utils.PointFloat(657.0!, 0.0!)
        Me.lblRun_time_text.Name = "lblRun_time_text"
        Me.lblRun_time_text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRun_time_text.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblRun_time_text.StylePriority.UseFont = False
        Me.lblRun_time_text.StylePriority.UseTextAlignment = False
        Me.lblRun_time_text.Text = "run time"
        Me.lblRun_time_text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblStop_time
        '
        Me.lblStop_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_time.LocationFloat = New DevExpress.Utils.PointFloat(420.9817!, 0.0!)
        Me.lblStop_time.Name = "lblStop_time"
        Me.lblStop_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_time.SizeF = New System.Drawing.SizeF(95.83347!, 23.0!)
        Me.lblStop_time.StylePriority.UseFont = False
        Me.lblStop_time.StylePriority.UseTextAlignment = False
        Me.lblStop_time.Text = "lblStop_time"
        Me.lblStop_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblStop_reason
        '
        Me.lblStop_reason.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason.LocationFloat = New DevExpress.Utils.PointFloat(21.50018!, 0.0!)
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_reason.SizeF = New System.Drawing.SizeF(108.3333!, 23.0!)
        Me.lblStop_reason.StylePriority.UseFont = False
        Me.lblStop_reason.StylePriority.UseTextAlignment = False
        Me.lblStop_reason.Text = "lblStop_reason"
        Me.lblStop_reason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0002066294!, 23.00002!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(766.9999!, 2.083334!)
        '
        'lblSum_total
        '
        Me.lblSum_total.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum_total.LocationFloat = New DevExpress.Utils.PointFloat(77.08335!, 23.00002!)
        Me.lblSum_total.Name = "lblSum_total"
        Me.lblSum_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSum_total.SizeF = New System.Drawing.SizeF(108.3333!, 22.99999!)
        Me.lblSum_total.StylePriority.UseFont = False
        Me.lblSum_total.Text = "lblSum_total"
        '
        'ghSort_stop_reason
        '
        Me.ghSort_stop_reason.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPercentage_real, Me.XrLabel4, Me.XrLabel6, Me.XrLabel5, Me.XrLabel3})
        Me.ghSort_stop_reason.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghSort_stop_reason.HeightF = 23.0!
        Me.ghSort_stop_reason.Level = 1
        Me.ghSort_stop_reason.Name = "ghSort_stop_reason"
        '
        'lblPercentage_real
        '
        Me.lblPercentage_real.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumPercentage([stop_time])")})
        Me.lblPercentage_real.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentage_real.LocationFloat = New DevExpress.Utils.PointFloat(516.8151!, 0.0!)
        Me.lblPercentage_real.Name = "lblPercentage_real"
        Me.lblPercentage_real.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPercentage_real.SizeF = New System.Drawing.SizeF(73.9584!, 23.0!)
        Me.lblPercentage_real.StylePriority.UseFont = False
        Me.lblPercentage_real.StylePriority.UseTextAlignment = False
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPercentage_real.Summary = XrSummary4
        Me.lblPercentage_real.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblPercentage_real.TextFormatString = "{0:0.00%}"
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([nr_of_stops])")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(592.4169!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(64.58331!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = XrSummary3
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel3.TextFormatString = "{0}"
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(408.4816!, 0.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(108.3333!, 23.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time])")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(416.8151!, 23.00002!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel1.Summary = XrSummary6
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel1.TextFormatString = "{0:0.00}"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRun_time, Me.lineRun_time, Me.XrLine4, Me.lblSum_total, Me.XrLabel1})
        Me.ReportFooter.HeightF = 61.54167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblRun_time
        '
        Me.lblRun_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRun_time.LocationFloat = New DevExpress.Utils.PointFloat(657.0!, 23.00002!)
        Me.lblRun_time.Name = "lblRun_time"
        Me.lblRun_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRun_time.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblRun_time.StylePriority.UseFont = False
        Me.lblRun_time.StylePriority.UseTextAlignment = False
        Me.lblRun_time.Text = "lblRun_time"
        Me.lblRun_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lineRun_time
        '
        Me.lineRun_time.LineWidth = 2
        Me.lineRun_time.LocationFloat = New DevExpress.Utils.PointFloat(648.6666!, 0.0!)
        Me.lineRun_time.Name = "lineRun_time"
        Me.lineRun_time.SizeF = New System.Drawing.SizeF(108.3333!, 23.0!)
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[note]")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(129.8335!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(452.6065!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel5"
        '
        'ghNote
        '
        Me.ghNote.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2})
        Me.ghNote.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Visible", "iif([show_note] And [note] <> '', true, false)")})
        Me.ghNote.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("note", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghNote.HeightF = 23.0!
        Me.ghNote.Name = "ghNote"
        '
        'gfSort
        '
        Me.gfSort.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.lblSum_group})
        Me.gfSort.HeightF = 36.87534!
        Me.gfSort.Level = 2
        Me.gfSort.Name = "gfSort"
        '
        'XrLabel8
        '
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time])")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(408.4816!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(108.3335!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel8.Summary = XrSummary5
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel8.TextFormatString = "{0:0.00}"
        '
        'lblSum_group
        '
        Me.lblSum_group.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum_group.LocationFloat = New DevExpress.Utils.PointFloat(209.3748!, 0.0!)
        Me.lblSum_group.Name = "lblSum_group"
        Me.lblSum_group.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSum_group.SizeF = New System.Drawing.SizeF(108.3333!, 23.0!)
        Me.lblSum_group.StylePriority.UseFont = False
        Me.lblSum_group.Text = "lblSum"
        '
        'fensavo_report_time_per_stopreason_2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.Top_margin, Me.BottomMargin, Me.PageHeader, Me.ghReport_settings, Me.ghSort, Me.ghDetail_settings, Me.ghSort_stop_reason, Me.ReportFooter, Me.ghNote, Me.gfSort})
        Me.DataMember = "report_time_per_stopreason"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Top_margin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ghReport_settings As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblPart As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool_id As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ghSort As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghDetail_settings As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblStop_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStop_reason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSort_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSort As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStandard As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSum_total As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghSort_stop_reason As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lineRun_time As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblRun_time_text As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRun_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPercentage As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPercentage_real As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghNote As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents gfSort As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSum_group As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
End Class
