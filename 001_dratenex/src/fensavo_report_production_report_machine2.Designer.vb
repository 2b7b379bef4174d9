Partial Class fensavo_report_production_report_machine2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_production_report_machine2))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.drDeviations = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblDeviations = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader3 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTop_deviation_title = New DevExpress.XtraReports.UI.XRLabel()
        Me.drParts = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblPart_title = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblPart_description = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblPlan_per_hour = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblProduced_per_hour = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVG = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblAverage_speed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader8 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellVG_parts = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAverage_parts = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.drEfficiency = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBase_roll = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellVG_shift = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader1 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle_vg = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblShift_vg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblShift_start = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblShift_end = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblShift_planned = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblShift_real = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblUsed_prime_qty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVG_vg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNo_prod_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBase_roll_tot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellVG_tot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.drMTBF = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail5 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMtbs_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMst_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStop_reason_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celMTBF_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellMDT_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader2 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblStatistics_title = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblMachine_id = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblMTBS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblMST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStop_quantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStop_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRuntime = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMTBF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMDT = New DevExpress.XtraReports.UI.XRLabel()
        Me.drScrap = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail6 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader6 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblScrap_reason = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblScrap_quantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader7 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblFive_largest_scrap_title = New DevExpress.XtraReports.UI.XRLabel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.drShift_infortmation = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail7 = New DevExpress.XtraReports.UI.DetailBand()
        Me.GroupHeader9 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblShift_information = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghShift_information = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ghShft_headers = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblShift_shift = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblAvailable_time_h = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRun_time_h = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblShift_average_speed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblShift_average_speed_8h = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable14 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.drParts_summary = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail8 = New DevExpress.XtraReports.UI.DetailBand()
        Me.ghParts_header = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPart_summary = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghParts_row_headers = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblParts = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_desc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAvailable_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRun_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAverage_speed_alt_unit = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghParts_information = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel1})
        Me.Detail.HeightF = 27.375!
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.Name = "Detail"
        '
        'XrLine1
        '
        Me.XrLine1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.29166!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(769.9999!, 2.083336!)
        '
        'XrLabel1
        '
        Me.XrLabel1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_no] + ' - ' + [object_description]")})
        Me.XrLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Rullgrupper innevarande dygn"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDepartment, Me.lblDate, Me.lblCategory, Me.lblZone, Me.lblMachine, Me.XrLine2, Me.lblShift})
        Me.GroupHeader1.HeightF = 102.0833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblDepartment
        '
        Me.lblDepartment.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblDepartment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(1.589457E-05!, 25.0!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(352.0!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(351.9999!, 25.0!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(418.0!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblZone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(352.0!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine
        '
        Me.lblMachine.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblMachine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblMachine.LocationFloat = New DevExpress.Utils.PointFloat(351.9999!, 50.0!)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine.SizeF = New System.Drawing.SizeF(418.0!, 25.0!)
        Me.lblMachine.StylePriority.UseFont = False
        Me.lblMachine.StylePriority.UseTextAlignment = False
        Me.lblMachine.Text = "Maskin: 100 - B200"
        Me.lblMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(769.9999!, 2.083336!)
        '
        'lblShift
        '
        Me.lblShift.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 75.0!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(352.0!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: 0 - 999"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.lblCreated_date, Me.XrLine3, Me.XrPageInfo2, Me.lblCompany, Me.lblTitle})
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
        Me.lblTitle_extra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(372.2084!, 18.16665!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7915!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCreated_date
        '
        Me.lblCreated_date.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblCreated_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(352.2084!, 0.3750006!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(417.7917!, 17.79165!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine3
        '
        Me.XrLine3.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.91665!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(769.9999!, 2.083336!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.XrPageInfo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(703.2501!, 74.91666!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(66.75!, 23.0!)
        Me.XrPageInfo2.StylePriority.UseFont = False
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCompany
        '
        Me.lblCompany.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 74.91666!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(693.2499!, 23.0!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.37498!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(770.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Production report machine"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'drDeviations
        '
        Me.drDeviations.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader2, Me.ReportHeader3})
        Me.drDeviations.DataMember = "machines.machine-n_top_deviations"
        Me.drDeviations.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Visible", "[DataSource.RowCount] > 0 ")})
        Me.drDeviations.Level = 5
        Me.drDeviations.Name = "drDeviations"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.Detail1.HeightF = 29.16667!
        Me.Detail1.Name = "Detail1"
        '
        'XrTable9
        '
        Me.XrTable9.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable9.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable9.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable9.SizeF = New System.Drawing.SizeF(769.9999!, 29.16667!)
        Me.XrTable9.StylePriority.UseBorderColor = False
        Me.XrTable9.StylePriority.UseBorders = False
        Me.XrTable9.StylePriority.UseFont = False
        Me.XrTable9.StylePriority.UseTextAlignment = False
        Me.XrTable9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell38, Me.XrTableCell39})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_description]")})
        Me.XrTableCell38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        Me.XrTableCell38.StylePriority.UseFont = False
        Me.XrTableCell38.StylePriority.UsePadding = False
        Me.XrTableCell38.Text = "XrTableCell1"
        Me.XrTableCell38.Weight = 1.5042460982456565R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stoptime_minutes]")})
        Me.XrTableCell39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.Text = "XrTableCell2"
        Me.XrTableCell39.Weight = 1.4957537609039864R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.GroupHeader2.HeightF = 25.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        '
        'XrTable7
        '
        Me.XrTable7.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(769.9999!, 25.0!)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDeviations, Me.XrTableCell37})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'lblDeviations
        '
        Me.lblDeviations.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblDeviations.Name = "lblDeviations"
        Me.lblDeviations.StylePriority.UseFont = False
        Me.lblDeviations.StylePriority.UseTextAlignment = False
        Me.lblDeviations.Text = "Avvikelser"
        Me.lblDeviations.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblDeviations.Weight = 1.0R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseFont = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.Text = "Tid (Minuter)"
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell37.Weight = 1.0R
        '
        'ReportHeader3
        '
        Me.ReportHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTop_deviation_title})
        Me.ReportHeader3.HeightF = 36.37502!
        Me.ReportHeader3.Name = "ReportHeader3"
        '
        'lblTop_deviation_title
        '
        Me.lblTop_deviation_title.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblTop_deviation_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTop_deviation_title.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.875015!)
        Me.lblTop_deviation_title.Name = "lblTop_deviation_title"
        Me.lblTop_deviation_title.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTop_deviation_title.SizeF = New System.Drawing.SizeF(769.9999!, 27.5!)
        Me.lblTop_deviation_title.StylePriority.UseFont = False
        Me.lblTop_deviation_title.StylePriority.UseTextAlignment = False
        Me.lblTop_deviation_title.Text = "Fem största avvikelse i vald period"
        Me.lblTop_deviation_title.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'drParts
        '
        Me.drParts.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.ReportHeader, Me.GroupHeader3, Me.GroupHeader8})
        Me.drParts.DataMember = "machines.machine-parts_production_report_machine"
        Me.drParts.Level = 0
        Me.drParts.Name = "drParts"
        '
        'Detail2
        '
        Me.Detail2.HeightF = 0.0!
        Me.Detail2.KeepTogether = True
        Me.Detail2.Name = "Detail2"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPart_title})
        Me.ReportHeader.HeightF = 36.37502!
        Me.ReportHeader.KeepTogether = True
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblPart_title
        '
        Me.lblPart_title.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblPart_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblPart_title.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 13.37502!)
        Me.lblPart_title.Name = "lblPart_title"
        Me.lblPart_title.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_title.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.lblPart_title.StylePriority.UseFont = False
        Me.lblPart_title.StylePriority.UseTextAlignment = False
        Me.lblPart_title.Text = "Rullgrupper innevarande dygn"
        Me.lblPart_title.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader3.HeightF = 25.0!
        Me.GroupHeader3.KeepTogether = True
        Me.GroupHeader3.Level = 1
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.RepeatEveryPage = True
        '
        'XrTable1
        '
        Me.XrTable1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblPart_no, Me.lblPart_description, Me.lblPlan_per_hour, Me.lblProduced_per_hour, Me.lblVG, Me.lblAverage_speed})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'lblPart_no
        '
        Me.lblPart_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.StylePriority.UseFont = False
        Me.lblPart_no.Text = "Rullgrupp"
        Me.lblPart_no.Weight = 1.0R
        '
        'lblPart_description
        '
        Me.lblPart_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblPart_description.Multiline = True
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.StylePriority.UseFont = False
        Me.lblPart_description.Text = "lblPart_description"
        Me.lblPart_description.Weight = 1.2451291170987215R
        '
        'lblPlan_per_hour
        '
        Me.lblPlan_per_hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblPlan_per_hour.Name = "lblPlan_per_hour"
        Me.lblPlan_per_hour.StylePriority.UseFont = False
        Me.lblPlan_per_hour.Text = "Plan/tim"
        Me.lblPlan_per_hour.Weight = 0.9009746601055195R
        '
        'lblProduced_per_hour
        '
        Me.lblProduced_per_hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblProduced_per_hour.Name = "lblProduced_per_hour"
        Me.lblProduced_per_hour.StylePriority.UseFont = False
        Me.lblProduced_per_hour.Text = "Utfall/tim"
        Me.lblProduced_per_hour.Weight = 0.8538962227957589R
        '
        'lblVG
        '
        Me.lblVG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblVG.Name = "lblVG"
        Me.lblVG.StylePriority.UseFont = False
        Me.lblVG.Text = "VG"
        Me.lblVG.Weight = 1.0R
        '
        'lblAverage_speed
        '
        Me.lblAverage_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblAverage_speed.Name = "lblAverage_speed"
        Me.lblAverage_speed.StylePriority.UseFont = False
        Me.lblAverage_speed.Text = "Medelhastighet"
        Me.lblAverage_speed.Weight = 1.0R
        '
        'GroupHeader8
        '
        Me.GroupHeader8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader8.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("part_no", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader8.HeightF = 25.0!
        Me.GroupHeader8.Name = "GroupHeader8"
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell2, Me.XrTableCell7, Me.XrTableCell9, Me.cellVG_parts, Me.cellAverage_parts})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_no]")})
        Me.XrTableCell6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_description]")})
        Me.XrTableCell2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.Weight = 1.2499996036678165R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("XrTableCell7.ExpressionBindings"))})
        Me.XrTableCell7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell7.Summary = XrSummary1
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.8961041140865971R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("XrTableCell9.ExpressionBindings"))})
        Me.XrTableCell9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell9.Summary = XrSummary2
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.8538962822455864R
        '
        'cellVG_parts
        '
        Me.cellVG_parts.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(sumSum([run_time] + [availability_loss_time]) > 0 = 0, 0, sumSum([gained_produ" & _
                    "ction_time])/sumSum([availability_loss_time] + [run_time])) * 100" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.cellVG_parts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVG_parts.Name = "cellVG_parts"
        Me.cellVG_parts.StylePriority.UseFont = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellVG_parts.Summary = XrSummary3
        Me.cellVG_parts.Text = "cellVG_parts"
        Me.cellVG_parts.TextFormatString = "{0:n1}"
        Me.cellVG_parts.Weight = 1.0R
        '
        'cellAverage_parts
        '
        Me.cellAverage_parts.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "60 * sumsum([avg_qty]) / (1 + sumSum([run_time_seconds]))")})
        Me.cellAverage_parts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAverage_parts.Name = "cellAverage_parts"
        Me.cellAverage_parts.StylePriority.UseFont = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellAverage_parts.Summary = XrSummary4
        Me.cellAverage_parts.Text = "cellAverage_parts"
        Me.cellAverage_parts.TextFormatString = "{0:n2}"
        Me.cellAverage_parts.Weight = 1.0R
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3})
        Me.DetailReport2.DataMember = "machines.machine-efficiency_sum_production_report_machine"
        Me.DetailReport2.Level = 1
        Me.DetailReport2.Name = "DetailReport2"
        '
        'Detail3
        '
        Me.Detail3.HeightF = 0.0!
        Me.Detail3.Name = "Detail3"
        '
        'drEfficiency
        '
        Me.drEfficiency.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail4, Me.ReportHeader1, Me.GroupHeader4, Me.GroupFooter1})
        Me.drEfficiency.DataMember = "machines.machine-efficiency_production_report_machine"
        Me.drEfficiency.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Visible", "[DataSource.RowCount] > 0 ")})
        Me.drEfficiency.Level = 2
        Me.drEfficiency.Name = "drEfficiency"
        '
        'Detail4
        '
        Me.Detail4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail4.HeightF = 25.0!
        Me.Detail4.Name = "Detail4"
        '
        'XrTable4
        '
        Me.XrTable4.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable4.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(769.9999!, 25.0!)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.cellBase_roll, Me.cellVG_shift, Me.XrTableCell26})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[shift]")})
        Me.XrTableCell18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.Text = "XrTableCell6"
        Me.XrTableCell18.Weight = 1.0R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[shift_start]")})
        Me.XrTableCell19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.Text = "XrTableCell7"
        Me.XrTableCell19.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[shift_end]")})
        Me.XrTableCell21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.Text = "XrTableCell12"
        Me.XrTableCell21.Weight = 1.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[plan_qty_kg]")})
        Me.XrTableCell22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.Text = "XrTableCell8"
        Me.XrTableCell22.TextFormatString = "{0:n0}"
        Me.XrTableCell22.Weight = 1.0R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[real_qty_kg]")})
        Me.XrTableCell23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.Text = "XrTableCell10"
        Me.XrTableCell23.TextFormatString = "{0:n0}"
        Me.XrTableCell23.Weight = 1.0R
        '
        'cellBase_roll
        '
        Me.cellBase_roll.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[base_roll_good_kg]")})
        Me.cellBase_roll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBase_roll.Name = "cellBase_roll"
        Me.cellBase_roll.StylePriority.UseFont = False
        Me.cellBase_roll.Text = "cellBase_roll"
        Me.cellBase_roll.TextFormatString = "{0:n0}"
        Me.cellBase_roll.Weight = 1.0R
        '
        'cellVG_shift
        '
        Me.cellVG_shift.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[vg]")})
        Me.cellVG_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVG_shift.Name = "cellVG_shift"
        Me.cellVG_shift.StylePriority.UseFont = False
        Me.cellVG_shift.Text = "XrTableCell9"
        Me.cellVG_shift.TextFormatString = "{0:n1}"
        Me.cellVG_shift.Weight = 1.0R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[non_production_hours]")})
        Me.XrTableCell26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.Text = "XrTableCell14"
        Me.XrTableCell26.TextFormatString = "{0:n1}"
        Me.XrTableCell26.Weight = 1.0R
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle_vg})
        Me.ReportHeader1.HeightF = 36.37502!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'lblTitle_vg
        '
        Me.lblTitle_vg.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblTitle_vg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle_vg.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 13.37502!)
        Me.lblTitle_vg.Name = "lblTitle_vg"
        Me.lblTitle_vg.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_vg.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.lblTitle_vg.StylePriority.UseFont = False
        Me.lblTitle_vg.StylePriority.UseTextAlignment = False
        Me.lblTitle_vg.Text = "Verkningsgrad innevarande dygn och skift"
        Me.lblTitle_vg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader4.HeightF = 25.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        Me.GroupHeader4.RepeatEveryPage = True
        '
        'XrTable3
        '
        Me.XrTable3.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(769.9999!, 25.0!)
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblShift_vg, Me.lblShift_start, Me.lblShift_end, Me.lblShift_planned, Me.lblShift_real, Me.lblUsed_prime_qty, Me.lblVG_vg, Me.lblNo_prod_time})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'lblShift_vg
        '
        Me.lblShift_vg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_vg.Name = "lblShift_vg"
        Me.lblShift_vg.StylePriority.UseFont = False
        Me.lblShift_vg.Text = "Skift"
        Me.lblShift_vg.Weight = 1.0R
        '
        'lblShift_start
        '
        Me.lblShift_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_start.Name = "lblShift_start"
        Me.lblShift_start.StylePriority.UseFont = False
        Me.lblShift_start.Text = "Start"
        Me.lblShift_start.Weight = 1.0R
        '
        'lblShift_end
        '
        Me.lblShift_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_end.Name = "lblShift_end"
        Me.lblShift_end.StylePriority.UseFont = False
        Me.lblShift_end.Text = "Slut"
        Me.lblShift_end.Weight = 1.0R
        '
        'lblShift_planned
        '
        Me.lblShift_planned.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_planned.Name = "lblShift_planned"
        Me.lblShift_planned.StylePriority.UseFont = False
        Me.lblShift_planned.Text = "Plan"
        Me.lblShift_planned.Weight = 1.0R
        '
        'lblShift_real
        '
        Me.lblShift_real.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_real.Name = "lblShift_real"
        Me.lblShift_real.StylePriority.UseFont = False
        Me.lblShift_real.Text = "Utfall"
        Me.lblShift_real.Weight = 1.0R
        '
        'lblUsed_prime_qty
        '
        Me.lblUsed_prime_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ReportItems].[lblUsed_prime_qty].[Tag] + ' ' + [machines].[cycle_recalc_unit]")})
        Me.lblUsed_prime_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblUsed_prime_qty.Name = "lblUsed_prime_qty"
        Me.lblUsed_prime_qty.StylePriority.UseFont = False
        Me.lblUsed_prime_qty.Text = "Förb. prima kg"
        Me.lblUsed_prime_qty.Weight = 1.0R
        '
        'lblVG_vg
        '
        Me.lblVG_vg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblVG_vg.Name = "lblVG_vg"
        Me.lblVG_vg.StylePriority.UseFont = False
        Me.lblVG_vg.Text = "VG"
        Me.lblVG_vg.Weight = 1.0R
        '
        'lblNo_prod_time
        '
        Me.lblNo_prod_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblNo_prod_time.Name = "lblNo_prod_time"
        Me.lblNo_prod_time.StylePriority.UseFont = False
        Me.lblNo_prod_time.Text = "Ej. prod. tid"
        Me.lblNo_prod_time.Weight = 1.0R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupFooter1.HeightF = 26.04167!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable5
        '
        Me.XrTable5.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable5.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(191.7499!, 1.041667!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(578.2501!, 25.0!)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.cellBase_roll_tot, Me.cellVG_tot, Me.XrTableCell32})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Summary"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell27.Weight = 1.0R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([plan_qty_kg])")})
        Me.XrTableCell28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseFont = False
        XrSummary5.FormatString = "{0:n0}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell28.Summary = XrSummary5
        Me.XrTableCell28.Weight = 1.0R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([real_qty_kg])")})
        Me.XrTableCell29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseFont = False
        XrSummary6.FormatString = "{0:n0}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell29.Summary = XrSummary6
        Me.XrTableCell29.Weight = 1.0R
        '
        'cellBase_roll_tot
        '
        Me.cellBase_roll_tot.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([base_roll_good_kg])")})
        Me.cellBase_roll_tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBase_roll_tot.Name = "cellBase_roll_tot"
        Me.cellBase_roll_tot.StylePriority.UseFont = False
        XrSummary7.FormatString = "{0:n0}"
        XrSummary7.IgnoreNullValues = True
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellBase_roll_tot.Summary = XrSummary7
        Me.cellBase_roll_tot.Weight = 1.0R
        '
        'cellVG_tot
        '
        Me.cellVG_tot.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(sumSum([run_time]) + sumSum([avalability_loss_time]) > 0, sumSum([gained_produ" & _
                    "ction_time]) / (sumSum([run_time]) + sumSum([avalability_loss_time])), 0) * 100")})
        Me.cellVG_tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVG_tot.Name = "cellVG_tot"
        Me.cellVG_tot.StylePriority.UseFont = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellVG_tot.Summary = XrSummary8
        Me.cellVG_tot.TextFormatString = "{0:n1}"
        Me.cellVG_tot.Weight = 1.0R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_production_hours])")})
        Me.XrTableCell32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseFont = False
        XrSummary9.FormatString = "{0:n1}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell32.Summary = XrSummary9
        Me.XrTableCell32.Weight = 1.0R
        '
        'drMTBF
        '
        Me.drMTBF.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail5, Me.ReportHeader2, Me.GroupHeader5})
        Me.drMTBF.DataMember = "machines.machine-mtbf_production_report_machine"
        Me.drMTBF.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Visible", "[DataSource.RowCount] > 0 ")})
        Me.drMTBF.Level = 6
        Me.drMTBF.Name = "drMTBF"
        '
        'Detail5
        '
        Me.Detail5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.celMTBF_sum, Me.XrLabel11, Me.cellMDT_sum})
        Me.Detail5.HeightF = 25.99996!
        Me.Detail5.Name = "Detail5"
        '
        'XrTable8
        '
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(594.5491!, 25.0!)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42, Me.cellDescription_value, Me.cellMtbs_sum, Me.cellMst_sum, Me.XrTableCell43, Me.cellStop_reason_sum, Me.XrTableCell44})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 11.5R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrTableCell42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "XrTableCell11"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell42.Weight = 0.6424789374820827R
        '
        'cellDescription_value
        '
        Me.cellDescription_value.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_description]")})
        Me.cellDescription_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cellDescription_value.Name = "cellDescription_value"
        Me.cellDescription_value.StylePriority.UseFont = False
        Me.cellDescription_value.StylePriority.UseTextAlignment = False
        Me.cellDescription_value.Text = "cellDescription_value"
        Me.cellDescription_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDescription_value.Weight = 1.3019718415918855R
        '
        'cellMtbs_sum
        '
        Me.cellMtbs_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellMtbs_sum.ExpressionBindings"))})
        Me.cellMtbs_sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cellMtbs_sum.Name = "cellMtbs_sum"
        Me.cellMtbs_sum.StylePriority.UseFont = False
        Me.cellMtbs_sum.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:0:00}"
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMtbs_sum.Summary = XrSummary10
        Me.cellMtbs_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMtbs_sum.Weight = 0.4104238794816125R
        '
        'cellMst_sum
        '
        Me.cellMst_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellMst_sum.ExpressionBindings"))})
        Me.cellMst_sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cellMst_sum.Name = "cellMst_sum"
        Me.cellMst_sum.StylePriority.UseFont = False
        Me.cellMst_sum.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:0:00}"
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMst_sum.Summary = XrSummary11
        Me.cellMst_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMst_sum.Weight = 0.4030779492429542R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_qty])")})
        Me.XrTableCell43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell43.Summary = XrSummary12
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell43.TextFormatString = "{0:#,0}"
        Me.XrTableCell43.Weight = 0.33292056414105753R
        '
        'cellStop_reason_sum
        '
        Me.cellStop_reason_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_time_hh_mm]")})
        Me.cellStop_reason_sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cellStop_reason_sum.Name = "cellStop_reason_sum"
        Me.cellStop_reason_sum.StylePriority.UseFont = False
        Me.cellStop_reason_sum.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:0:00}"
        XrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellStop_reason_sum.Summary = XrSummary13
        Me.cellStop_reason_sum.Text = "§"
        Me.cellStop_reason_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellStop_reason_sum.Weight = 0.5140663496821102R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("XrTableCell44.ExpressionBindings"))})
        Me.XrTableCell44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseFont = False
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        XrSummary14.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell44.Summary = XrSummary14
        Me.XrTableCell44.Text = "runtime"
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell44.Weight = 0.5866772448453628R
        '
        'celMTBF_sum
        '
        Me.celMTBF_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("celMTBF_sum.ExpressionBindings"))})
        Me.celMTBF_sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.celMTBF_sum.LocationFloat = New DevExpress.Utils.PointFloat(650.7991!, 0.0!)
        Me.celMTBF_sum.Multiline = True
        Me.celMTBF_sum.Name = "celMTBF_sum"
        Me.celMTBF_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celMTBF_sum.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.celMTBF_sum.StylePriority.UseFont = False
        Me.celMTBF_sum.StylePriority.UseTextAlignment = False
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.celMTBF_sum.Summary = XrSummary15
        Me.celMTBF_sum.Text = "celMTBF_sum"
        Me.celMTBF_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(sumsum([run_time_seconds] + [stop_time_seconds]) <> 0, sumsum([run_time_second" & _
                    "s] + [performance_loss_stop_time]) / sumsum([run_time_seconds]+[stop_time_second" & _
                    "s]), 0)")})
        Me.XrLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(594.5492!, 0.0!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel11.Summary = XrSummary16
        Me.XrLabel11.Text = "XrLabel3"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel11.TextFormatString = "{0:0.0%}"
        '
        'cellMDT_sum
        '
        Me.cellMDT_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellMDT_sum.ExpressionBindings"))})
        Me.cellMDT_sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cellMDT_sum.LocationFloat = New DevExpress.Utils.PointFloat(707.0489!, 0.0!)
        Me.cellMDT_sum.Multiline = True
        Me.cellMDT_sum.Name = "cellMDT_sum"
        Me.cellMDT_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMDT_sum.SizeF = New System.Drawing.SizeF(56.24976!, 25.0!)
        Me.cellMDT_sum.StylePriority.UseFont = False
        Me.cellMDT_sum.StylePriority.UseTextAlignment = False
        Me.cellMDT_sum.Text = "cellMDT_sum"
        Me.cellMDT_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader2
        '
        Me.ReportHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStatistics_title})
        Me.ReportHeader2.HeightF = 36.37502!
        Me.ReportHeader2.Name = "ReportHeader2"
        '
        'lblStatistics_title
        '
        Me.lblStatistics_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStatistics_title.LocationFloat = New DevExpress.Utils.PointFloat(255.6667!, 13.37502!)
        Me.lblStatistics_title.Name = "lblStatistics_title"
        Me.lblStatistics_title.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStatistics_title.SizeF = New System.Drawing.SizeF(255.6666!, 23.0!)
        Me.lblStatistics_title.StylePriority.UseFont = False
        Me.lblStatistics_title.StylePriority.UseTextAlignment = False
        Me.lblStatistics_title.Text = "lblTitle"
        Me.lblStatistics_title.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.lblRuntime, Me.lblT, Me.lblMTBF, Me.lblMDT})
        Me.GroupHeader5.HeightF = 25.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        Me.GroupHeader5.RepeatEveryPage = True
        '
        'XrTable6
        '
        Me.XrTable6.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(519.424!, 25.0!)
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblMachine_id, Me.cellDescription, Me.lblMTBS, Me.lblMST, Me.lblStop_quantity, Me.lblStop_time})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.StylePriority.UseFont = False
        Me.lblMachine_id.StylePriority.UseTextAlignment = False
        Me.lblMachine_id.Text = "Maskin ID"
        Me.lblMachine_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblMachine_id.Weight = 0.8734267931914255R
        '
        'cellDescription
        '
        Me.cellDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cellDescription.Name = "cellDescription"
        Me.cellDescription.StylePriority.UseFont = False
        Me.cellDescription.StylePriority.UseTextAlignment = False
        Me.cellDescription.Text = "Maskin Namn"
        Me.cellDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDescription.Weight = 1.7699828059250495R
        '
        'lblMTBS
        '
        Me.lblMTBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblMTBS.Name = "lblMTBS"
        Me.lblMTBS.StylePriority.UseFont = False
        Me.lblMTBS.StylePriority.UseTextAlignment = False
        Me.lblMTBS.Text = "MTBS"
        Me.lblMTBS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblMTBS.Weight = 0.5579544618083413R
        '
        'lblMST
        '
        Me.lblMST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblMST.Name = "lblMST"
        Me.lblMST.StylePriority.UseFont = False
        Me.lblMST.StylePriority.UseTextAlignment = False
        Me.lblMST.Text = "MST"
        Me.lblMST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblMST.Weight = 0.5479714680347777R
        '
        'lblStop_quantity
        '
        Me.lblStop_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblStop_quantity.Name = "lblStop_quantity"
        Me.lblStop_quantity.StylePriority.UseFont = False
        Me.lblStop_quantity.StylePriority.UseTextAlignment = False
        Me.lblStop_quantity.Text = "stopp"
        Me.lblStop_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblStop_quantity.Weight = 0.4525927075911944R
        '
        'lblStop_time
        '
        Me.lblStop_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblStop_time.Name = "lblStop_time"
        Me.lblStop_time.StylePriority.UseFont = False
        Me.lblStop_time.StylePriority.UseTextAlignment = False
        Me.lblStop_time.Text = "Stopp time"
        Me.lblStop_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblStop_time.Weight = 0.7476449798432889R
        '
        'lblRuntime
        '
        Me.lblRuntime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRuntime.LocationFloat = New DevExpress.Utils.PointFloat(519.4241!, 0.0!)
        Me.lblRuntime.Name = "lblRuntime"
        Me.lblRuntime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRuntime.SizeF = New System.Drawing.SizeF(75.12518!, 25.0!)
        Me.lblRuntime.StylePriority.UseFont = False
        Me.lblRuntime.StylePriority.UseTextAlignment = False
        Me.lblRuntime.Text = "Runtime"
        Me.lblRuntime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.LocationFloat = New DevExpress.Utils.PointFloat(594.5492!, 0.0!)
        Me.lblT.Name = "lblT"
        Me.lblT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.lblT.StylePriority.UseFont = False
        Me.lblT.StylePriority.UseTextAlignment = False
        Me.lblT.Text = "T%"
        Me.lblT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMTBF
        '
        Me.lblMTBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTBF.LocationFloat = New DevExpress.Utils.PointFloat(650.799!, 0.0!)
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
        Me.lblMDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMDT.LocationFloat = New DevExpress.Utils.PointFloat(707.0488!, 0.0!)
        Me.lblMDT.Name = "lblMDT"
        Me.lblMDT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMDT.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.lblMDT.StylePriority.UseFont = False
        Me.lblMDT.StylePriority.UseTextAlignment = False
        Me.lblMDT.Text = "MDT"
        Me.lblMDT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'drScrap
        '
        Me.drScrap.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail6, Me.GroupHeader6, Me.GroupHeader7})
        Me.drScrap.DataMember = "machines.machine-n_top_scrap_deviations"
        Me.drScrap.Level = 7
        Me.drScrap.Name = "drScrap"
        '
        'Detail6
        '
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.Detail6.HeightF = 29.16667!
        Me.Detail6.KeepTogether = True
        Me.Detail6.Name = "Detail6"
        '
        'XrTable11
        '
        Me.XrTable11.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable11.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable11.SizeF = New System.Drawing.SizeF(770.0!, 29.16667!)
        Me.XrTable11.StylePriority.UseBorderColor = False
        Me.XrTable11.StylePriority.UseBorders = False
        Me.XrTable11.StylePriority.UseFont = False
        Me.XrTable11.StylePriority.UseTextAlignment = False
        Me.XrTable11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[scrap_reason] + ': ' + [scrap_description]")})
        Me.XrTableCell1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 5, 5, 100.0!)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 2.2491980352814607R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[scrap_qty]")})
        Me.XrTableCell4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.Text = "XrTableCell2"
        Me.XrTableCell4.TextFormatString = "{0:#}"
        Me.XrTableCell4.Weight = 2.255048005882629R
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10})
        Me.GroupHeader6.HeightF = 25.0!
        Me.GroupHeader6.KeepTogether = True
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'XrTable10
        '
        Me.XrTable10.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable10.SizeF = New System.Drawing.SizeF(769.9999!, 25.0!)
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblScrap_reason, Me.lblScrap_quantity})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'lblScrap_reason
        '
        Me.lblScrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblScrap_reason.Name = "lblScrap_reason"
        Me.lblScrap_reason.StylePriority.UseFont = False
        Me.lblScrap_reason.StylePriority.UseTextAlignment = False
        Me.lblScrap_reason.Text = "Kassationsorsak"
        Me.lblScrap_reason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblScrap_reason.Weight = 1.0R
        '
        'lblScrap_quantity
        '
        Me.lblScrap_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblScrap_quantity.Name = "lblScrap_quantity"
        Me.lblScrap_quantity.StylePriority.UseFont = False
        Me.lblScrap_quantity.StylePriority.UseTextAlignment = False
        Me.lblScrap_quantity.Text = "Kass antal"
        Me.lblScrap_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblScrap_quantity.Weight = 1.0R
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFive_largest_scrap_title})
        Me.GroupHeader7.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WholePage
        Me.GroupHeader7.HeightF = 36.37502!
        Me.GroupHeader7.KeepTogether = True
        Me.GroupHeader7.Level = 1
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'lblFive_largest_scrap_title
        '
        Me.lblFive_largest_scrap_title.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblFive_largest_scrap_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblFive_largest_scrap_title.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.875015!)
        Me.lblFive_largest_scrap_title.Name = "lblFive_largest_scrap_title"
        Me.lblFive_largest_scrap_title.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFive_largest_scrap_title.SizeF = New System.Drawing.SizeF(769.9999!, 27.5!)
        Me.lblFive_largest_scrap_title.StylePriority.UseFont = False
        Me.lblFive_largest_scrap_title.StylePriority.UseTextAlignment = False
        Me.lblFive_largest_scrap_title.Text = "Fem största kassationsorsakerna i vald period"
        Me.lblFive_largest_scrap_title.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'drShift_infortmation
        '
        Me.drShift_infortmation.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail7, Me.GroupHeader9, Me.ghShift_information, Me.ghShft_headers, Me.GroupFooter2, Me.GroupFooter3})
        Me.drShift_infortmation.DataMember = "machines.machine-shift_information"
        Me.drShift_infortmation.Level = 4
        Me.drShift_infortmation.Name = "drShift_infortmation"
        '
        'Detail7
        '
        Me.Detail7.HeightF = 0.0!
        Me.Detail7.Name = "Detail7"
        '
        'GroupHeader9
        '
        Me.GroupHeader9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblShift_information})
        Me.GroupHeader9.HeightF = 36.0!
        Me.GroupHeader9.Level = 2
        Me.GroupHeader9.Name = "GroupHeader9"
        '
        'lblShift_information
        '
        Me.lblShift_information.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblShift_information.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblShift_information.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 13.0!)
        Me.lblShift_information.Name = "lblShift_information"
        Me.lblShift_information.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift_information.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.lblShift_information.StylePriority.UseFont = False
        Me.lblShift_information.StylePriority.UseTextAlignment = False
        Me.lblShift_information.Text = "Skiftinformation"
        Me.lblShift_information.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ghShift_information
        '
        Me.ghShift_information.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.ghShift_information.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("shift_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghShift_information.HeightF = 25.0!
        Me.ghShift_information.Name = "ghShift_information"
        '
        'XrTable13
        '
        Me.XrTable13.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable13.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable13.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable13.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.XrTable13.StylePriority.UseBorderColor = False
        Me.XrTable13.StylePriority.UseBorders = False
        Me.XrTable13.StylePriority.UseFont = False
        Me.XrTable13.StylePriority.UseTextAlignment = False
        Me.XrTable13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell33, Me.XrTableCell5})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[shift]")})
        Me.XrTableCell16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.Text = "XrTableCell6"
        Me.XrTableCell16.Weight = 1.0R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumsum([run_time]+[stop_time])")})
        Me.XrTableCell30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseFont = False
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell30.Summary = XrSummary17
        Me.XrTableCell30.Text = "cellBase_roll"
        Me.XrTableCell30.TextFormatString = "{0:n1}"
        Me.XrTableCell30.Weight = 1.0R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time])")})
        Me.XrTableCell31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseFont = False
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell31.Summary = XrSummary18
        Me.XrTableCell31.Text = "XrTableCell9"
        Me.XrTableCell31.TextFormatString = "{0:n1}"
        Me.XrTableCell31.Weight = 1.0R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif( round(sumsum([run_time] + [stop_time]), 1) = 0, '-', sumsum([good_qty_alt_unit])" & _
                    " / round(sumsum([run_time] + [stop_time]),1))")})
        Me.XrTableCell33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseFont = False
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell33.Summary = XrSummary19
        Me.XrTableCell33.Text = "XrTableCell14"
        Me.XrTableCell33.TextFormatString = "{0:n1}"
        Me.XrTableCell33.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif( round(sumsum([run_time] + [stop_time]), 1) = 0, '-', 8 * sumsum([good_qty_alt_" & _
                    "unit]) / round(sumsum([run_time] + [stop_time]),1))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell5.Summary = XrSummary20
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.TextFormatString = "{0:n1}"
        Me.XrTableCell5.Weight = 1.0R
        '
        'ghShft_headers
        '
        Me.ghShft_headers.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.ghShft_headers.HeightF = 25.0!
        Me.ghShft_headers.Level = 1
        Me.ghShft_headers.Name = "ghShft_headers"
        Me.ghShft_headers.RepeatEveryPage = True
        '
        'XrTable12
        '
        Me.XrTable12.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable12.SizeF = New System.Drawing.SizeF(770.0001!, 25.0!)
        Me.XrTable12.StylePriority.UseFont = False
        Me.XrTable12.StylePriority.UseTextAlignment = False
        Me.XrTable12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblShift_shift, Me.lblAvailable_time_h, Me.lblRun_time_h, Me.lblShift_average_speed, Me.lblShift_average_speed_8h})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        '
        'lblShift_shift
        '
        Me.lblShift_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_shift.Name = "lblShift_shift"
        Me.lblShift_shift.StylePriority.UseFont = False
        Me.lblShift_shift.Text = "Skift"
        Me.lblShift_shift.Weight = 1.0R
        '
        'lblAvailable_time_h
        '
        Me.lblAvailable_time_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblAvailable_time_h.Name = "lblAvailable_time_h"
        Me.lblAvailable_time_h.StylePriority.UseFont = False
        Me.lblAvailable_time_h.Text = "tillgänlig tid h"
        Me.lblAvailable_time_h.Weight = 1.0R
        '
        'lblRun_time_h
        '
        Me.lblRun_time_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblRun_time_h.Name = "lblRun_time_h"
        Me.lblRun_time_h.StylePriority.UseFont = False
        Me.lblRun_time_h.Text = "körtid h"
        Me.lblRun_time_h.Weight = 1.0R
        '
        'lblShift_average_speed
        '
        Me.lblShift_average_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_average_speed.Name = "lblShift_average_speed"
        Me.lblShift_average_speed.StylePriority.UseFont = False
        Me.lblShift_average_speed.Text = "medeltakt kg/h"
        Me.lblShift_average_speed.Weight = 1.0156469668424644R
        '
        'lblShift_average_speed_8h
        '
        Me.lblShift_average_speed_8h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblShift_average_speed_8h.Multiline = True
        Me.lblShift_average_speed_8h.Name = "lblShift_average_speed_8h"
        Me.lblShift_average_speed_8h.StylePriority.UseFont = False
        Me.lblShift_average_speed_8h.Text = "lblShift_average_speed_8h"
        Me.lblShift_average_speed_8h.Weight = 1.0156469668424644R
        '
        'GroupFooter2
        '
        Me.GroupFooter2.HeightF = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14, Me.XrLine4})
        Me.GroupFooter3.HeightF = 41.49984!
        Me.GroupFooter3.Level = 1
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'XrTable14
        '
        Me.XrTable14.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable14.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable14.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083336!)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14})
        Me.XrTable14.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.XrTable14.StylePriority.UseBorderColor = False
        Me.XrTable14.StylePriority.UseBorders = False
        Me.XrTable14.StylePriority.UseFont = False
        Me.XrTable14.StylePriority.UseTextAlignment = False
        Me.XrTable14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSum, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0R
        '
        'cellSum
        '
        Me.cellSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum.Name = "cellSum"
        Me.cellSum.StylePriority.UseFont = False
        Me.cellSum.Text = "sum"
        Me.cellSum.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumsum([run_time]+[stop_time])")})
        Me.XrTableCell8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell8.Summary = XrSummary21
        Me.XrTableCell8.Text = "cellBase_roll"
        Me.XrTableCell8.TextFormatString = "{0:n1}"
        Me.XrTableCell8.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time])")})
        Me.XrTableCell10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell10.Summary = XrSummary22
        Me.XrTableCell10.Text = "XrTableCell9"
        Me.XrTableCell10.TextFormatString = "{0:n1}"
        Me.XrTableCell10.Weight = 1.0R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif( round(sumsum([run_time] + [stop_time]), 1) = 0, '-', sumsum([good_qty_alt_unit])" & _
                    " / round(sumsum([run_time] + [stop_time]),1))")})
        Me.XrTableCell11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell11.Summary = XrSummary23
        Me.XrTableCell11.Text = "XrTableCell14"
        Me.XrTableCell11.TextFormatString = "{0:n1}"
        Me.XrTableCell11.Weight = 1.0R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif( round(sumsum([run_time] + [stop_time]), 1) = 0, '-', 8 * sumsum([good_qty_alt_" & _
                    "unit]) / round(sumsum([run_time] + [stop_time]),1))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell12.Summary = XrSummary24
        Me.XrTableCell12.Text = "XrTableCell5"
        Me.XrTableCell12.TextFormatString = "{0:n1}"
        Me.XrTableCell12.Weight = 1.0R
        '
        'XrLine4
        '
        Me.XrLine4.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.000222524!, 0.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(769.9999!, 2.083336!)
        '
        'drParts_summary
        '
        Me.drParts_summary.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail8, Me.ghParts_header, Me.ghParts_row_headers, Me.ghParts_information})
        Me.drParts_summary.DataMember = "machines.machine-parts_summary"
        Me.drParts_summary.Level = 3
        Me.drParts_summary.Name = "drParts_summary"
        '
        'Detail8
        '
        Me.Detail8.HeightF = 0.0!
        Me.Detail8.Name = "Detail8"
        '
        'ghParts_header
        '
        Me.ghParts_header.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPart_summary})
        Me.ghParts_header.HeightF = 36.0!
        Me.ghParts_header.Level = 2
        Me.ghParts_header.Name = "ghParts_header"
        '
        'lblPart_summary
        '
        Me.lblPart_summary.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblPart_summary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblPart_summary.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 13.0!)
        Me.lblPart_summary.Name = "lblPart_summary"
        Me.lblPart_summary.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_summary.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.lblPart_summary.StylePriority.UseFont = False
        Me.lblPart_summary.StylePriority.UseTextAlignment = False
        Me.lblPart_summary.Text = "Artiklar"
        Me.lblPart_summary.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ghParts_row_headers
        '
        Me.ghParts_row_headers.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblParts, Me.lblPart_desc, Me.lblAvailable_time, Me.lblRun_time, Me.lblAverage_speed_alt_unit})
        Me.ghParts_row_headers.HeightF = 25.0!
        Me.ghParts_row_headers.Level = 1
        Me.ghParts_row_headers.Name = "ghParts_row_headers"
        Me.ghParts_row_headers.RepeatEveryPage = True
        '
        'lblParts
        '
        Me.lblParts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblParts.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblParts.Name = "lblParts"
        Me.lblParts.SizeF = New System.Drawing.SizeF(128.3333!, 25.0!)
        Me.lblParts.StylePriority.UseFont = False
        Me.lblParts.StylePriority.UseTextAlignment = False
        Me.lblParts.Text = "Artiklar"
        Me.lblParts.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPart_desc
        '
        Me.lblPart_desc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblPart_desc.LocationFloat = New DevExpress.Utils.PointFloat(128.3333!, 0.0!)
        Me.lblPart_desc.Name = "lblPart_desc"
        Me.lblPart_desc.SizeF = New System.Drawing.SizeF(250.6046!, 25.0!)
        Me.lblPart_desc.StylePriority.UseFont = False
        Me.lblPart_desc.StylePriority.UseTextAlignment = False
        Me.lblPart_desc.Text = "Artikelbeskrivning"
        Me.lblPart_desc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblAvailable_time
        '
        Me.lblAvailable_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblAvailable_time.LocationFloat = New DevExpress.Utils.PointFloat(378.9379!, 0.0!)
        Me.lblAvailable_time.Name = "lblAvailable_time"
        Me.lblAvailable_time.SizeF = New System.Drawing.SizeF(127.9788!, 25.0!)
        Me.lblAvailable_time.StylePriority.UseFont = False
        Me.lblAvailable_time.StylePriority.UseTextAlignment = False
        Me.lblAvailable_time.Text = "tillgänglig tid"
        Me.lblAvailable_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRun_time
        '
        Me.lblRun_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblRun_time.LocationFloat = New DevExpress.Utils.PointFloat(506.9167!, 0.0!)
        Me.lblRun_time.Name = "lblRun_time"
        Me.lblRun_time.SizeF = New System.Drawing.SizeF(134.7499!, 25.0!)
        Me.lblRun_time.StylePriority.UseFont = False
        Me.lblRun_time.StylePriority.UseTextAlignment = False
        Me.lblRun_time.Text = "körtid"
        Me.lblRun_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblAverage_speed_alt_unit
        '
        Me.lblAverage_speed_alt_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblAverage_speed_alt_unit.LocationFloat = New DevExpress.Utils.PointFloat(641.6666!, 0.0!)
        Me.lblAverage_speed_alt_unit.Name = "lblAverage_speed_alt_unit"
        Me.lblAverage_speed_alt_unit.SizeF = New System.Drawing.SizeF(128.3332!, 25.0!)
        Me.lblAverage_speed_alt_unit.StylePriority.UseFont = False
        Me.lblAverage_speed_alt_unit.StylePriority.UseTextAlignment = False
        Me.lblAverage_speed_alt_unit.Text = "medeltakat kg/h"
        Me.lblAverage_speed_alt_unit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ghParts_information
        '
        Me.ghParts_information.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel12})
        Me.ghParts_information.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("part_contracted", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghParts_information.HeightF = 25.0!
        Me.ghParts_information.Name = "ghParts_information"
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_contracted]")})
        Me.XrLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(128.3333!, 25.0!)
        Me.XrLabel7.StylePriority.UseBorderColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrTableCell6"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLabel8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_description_contracted]")})
        Me.XrLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(128.3333!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(250.6046!, 25.0!)
        Me.XrLabel8.StylePriority.UseBorderColor = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrTableCell8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel8.TextFormatString = "{0:n0}"
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLabel9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time]+[stop_time])")})
        Me.XrLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(378.9379!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(127.9788!, 25.0!)
        Me.XrLabel9.StylePriority.UseBorderColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = XrSummary25
        Me.XrLabel9.Text = "XrTableCell10"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel9.TextFormatString = "{0:n1}"
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLabel10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time])")})
        Me.XrLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(506.9167!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(134.7499!, 25.0!)
        Me.XrLabel10.StylePriority.UseBorderColor = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = XrSummary26
        Me.XrLabel10.Text = "cellBase_roll"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel10.TextFormatString = "{0:n1}"
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLabel12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(sumSum([run_time] + [stop_time]) <> 0, sumSum([produced_qty_alt_unit]) / sumSu" & _
                    "m([run_time] + [stop_time]), '-')")})
        Me.XrLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(641.6666!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(128.3333!, 25.0!)
        Me.XrLabel12.StylePriority.UseBorderColor = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary27
        Me.XrLabel12.Text = "XrTableCell9"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel12.TextFormatString = "{0:n1}"
        '
        'fensavo_report_production_report_machine2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.GroupHeader1, Me.PageHeader, Me.drDeviations, Me.drParts, Me.DetailReport2, Me.drEfficiency, Me.drMTBF, Me.drScrap, Me.drShift_infortmation, Me.drParts_summary})
        Me.DataMember = "machines"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(30, 27, 30, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail4 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail5 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail6 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Detail7 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader4 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader5 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader6 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader7 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportHeader1 As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportHeader2 As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportHeader3 As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable10 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable11 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celMTBF_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAverage_parts As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBase_roll As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBase_roll_tot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMDT_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellMst_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMtbs_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStop_reason_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVG_parts As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVG_shift As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVG_tot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents drDeviations As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents drEfficiency As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents drMTBF As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents drParts As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents drScrap As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents drShift_infortmation As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents lblAverage_speed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDeviations As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFive_largest_scrap_title As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMDT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMTBF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMTBS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachine_id As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNo_prod_time As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPart_description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPart_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPart_title As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlan_per_hour As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblProduced_per_hour As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRuntime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblScrap_quantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblScrap_reason As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblShift_end As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift_planned As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift_real As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift_start As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift_vg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStatistics_title As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStop_quantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStop_time As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_vg As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTop_deviation_title As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUsed_prime_qty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVG As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVG_vg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
End Class
