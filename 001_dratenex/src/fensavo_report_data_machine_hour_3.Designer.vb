Partial Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
            Private Sub InitializeComponent()
        Dim GroupSortingSummary2 As DevExpress.XtraReports.UI.XRGroupSortingSummary = New DevExpress.XtraReports.UI.XRGroupSortingSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.settings = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAvailability_level = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_list = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool = New DevExpress.XtraReports.UI.XRLabel()
        Me.Selection = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.cellStopptimeA = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellGood_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellDiff_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellDiff_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTarget_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellMachine_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellTO = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellM = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQ = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOEE = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellEarned_hours = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRun_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStop_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPlaned_prod_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEarned_planed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNon_scheduled_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNon_prod_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellScrap_hours = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMachine_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.group_header = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.shift_footer = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblPerformance_loss_shift = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellM1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellP1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQ1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblSum_average = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.T0_Avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.m_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.p_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.q_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.oee_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblReal_oee_report = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReal_p_report = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPerformance_loss_report = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellReport_diff_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellReport_target_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellReport_good_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSum_earned_hours = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_run_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_stop_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_plan_prod = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_earned_plan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_non_scheduled = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_non_prod = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_scrap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellT0_rep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellM_rep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellP_rep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQ_rep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOEE_rep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cfEarned_planned = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfPlan_prod_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfT0 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfOEE = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfM = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfP = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfQ = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfDiff_qty = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfDiff_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfReport_diff_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfReport_diff_time_2 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfPerformance_loss = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfReal_stop_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfReal_run_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.shift_header = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellPerformance_loss = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblReal_oee = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReal_p = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellT0sum_machine = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMsum_machine = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPsum_machine = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQsum_machine = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOEEsum_machine = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_diff_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSum_target_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSum_diff_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSum_good_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.cfSort_A = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfSort_P = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfSort_Q = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfSort_OEE = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfScrapWithoutExludedScrap = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfScrapHoursMinusExludedScrap = New DevExpress.XtraReports.UI.CalculatedField()
        Me.ghSorting_sum = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblSummation_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.gfSorting_sum = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblPart_summation_average = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_summation_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.T0_part_summation_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.M_part_summation_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.P_part_summation_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Q_part_summation_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Oee_part_summation_avg = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblA_loss_part_summation = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.BottomMargin.HeightF = 33.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.XrPageInfo1, Me.lblTitle, Me.lblCreated_date, Me.XrLine1, Me.lblCompany})
        Me.PageHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.PageHeader.HeightF = 100.75!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.StylePriority.UseFont = False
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
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(704.2086!, 17.79165!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1037.15!, 74.54166!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(61.84998!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(10.00012!, 37.99998!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1089.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "TAK-Underlag"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(964.6204!, 0.0!)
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
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54168!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(10.00012!, 74.54166!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(1027.15!, 22.99999!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'settings
        '
        Me.settings.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPart_no, Me.lblAvailability_level, Me.XrLine3, Me.lblDate, Me.lblShift, Me.lblCategory, Me.lblDepartment, Me.lblZone, Me.lblMachine_list, Me.lblTool})
        Me.settings.HeightF = 127.0833!
        Me.settings.Level = 4
        Me.settings.Name = "settings"
        '
        'lblPart_no
        '
        Me.lblPart_no.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPart_no.LocationFloat = New DevExpress.Utils.PointFloat(10.00012!, 100.0!)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no.SizeF = New System.Drawing.SizeF(378.648!, 25.0!)
        Me.lblPart_no.StylePriority.UseFont = False
        Me.lblPart_no.StylePriority.UseTextAlignment = False
        Me.lblPart_no.Text = "Part no: ? - ?"
        Me.lblPart_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAvailability_level
        '
        Me.lblAvailability_level.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblAvailability_level.LocationFloat = New DevExpress.Utils.PointFloat(730.6472!, 3.178914E-05!)
        Me.lblAvailability_level.Name = "lblAvailability_level"
        Me.lblAvailability_level.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAvailability_level.SizeF = New System.Drawing.SizeF(368.3519!, 25.0!)
        Me.lblAvailability_level.StylePriority.UseFont = False
        Me.lblAvailability_level.StylePriority.UseTextAlignment = False
        Me.lblAvailability_level.Text = "Availability_level: 0-6"
        Me.lblAvailability_level.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(676.3842!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 75.0!)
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
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(730.6481!, 25.00003!)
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
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 25.00003!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 50.00006!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine_list
        '
        Me.lblMachine_list.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine_list.LocationFloat = New DevExpress.Utils.PointFloat(730.6481!, 50.00006!)
        Me.lblMachine_list.Name = "lblMachine_list"
        Me.lblMachine_list.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_list.SizeF = New System.Drawing.SizeF(368.3519!, 25.0!)
        Me.lblMachine_list.StylePriority.UseFont = False
        Me.lblMachine_list.StylePriority.UseTextAlignment = False
        Me.lblMachine_list.Text = "Maskin: 100 - B200"
        Me.lblMachine_list.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool
        '
        Me.lblTool.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool.LocationFloat = New DevExpress.Utils.PointFloat(730.6481!, 75.0!)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool.SizeF = New System.Drawing.SizeF(368.3519!, 25.0!)
        Me.lblTool.StylePriority.UseFont = False
        Me.lblTool.StylePriority.UseTextAlignment = False
        Me.lblTool.Text = "Verktyg"
        Me.lblTool.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Selection
        '
        Me.Selection.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellStopptimeA, Me.cellGood_qty, Me.cellDiff_time, Me.cellDiff_qty, Me.cellTarget_qty, Me.cellMachine_id, Me.XrTable4, Me.XrTable2, Me.cellMachine_description, Me.XrLine4})
        Me.Selection.HeightF = 46.25003!
        Me.Selection.Level = 3
        Me.Selection.Name = "Selection"
        Me.Selection.RepeatEveryPage = True
        '
        'cellStopptimeA
        '
        Me.cellStopptimeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStopptimeA.LocationFloat = New DevExpress.Utils.PointFloat(204.7311!, 25.00003!)
        Me.cellStopptimeA.Name = "cellStopptimeA"
        Me.cellStopptimeA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStopptimeA.SizeF = New System.Drawing.SizeF(134.664!, 19.16667!)
        Me.cellStopptimeA.StylePriority.UseFont = False
        Me.cellStopptimeA.StylePriority.UseTextAlignment = False
        Me.cellStopptimeA.Text = "stoptime A"
        Me.cellStopptimeA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGood_qty
        '
        Me.cellGood_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGood_qty.LocationFloat = New DevExpress.Utils.PointFloat(339.3951!, 25.0!)
        Me.cellGood_qty.Name = "cellGood_qty"
        Me.cellGood_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGood_qty.SizeF = New System.Drawing.SizeF(86.74728!, 19.16667!)
        Me.cellGood_qty.StylePriority.UseFont = False
        Me.cellGood_qty.StylePriority.UseTextAlignment = False
        Me.cellGood_qty.Text = "good qty"
        Me.cellGood_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellGood_qty.Visible = False
        '
        'cellDiff_time
        '
        Me.cellDiff_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDiff_time.LocationFloat = New DevExpress.Utils.PointFloat(599.6369!, 25.0!)
        Me.cellDiff_time.Name = "cellDiff_time"
        Me.cellDiff_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiff_time.SizeF = New System.Drawing.SizeF(86.74728!, 19.16667!)
        Me.cellDiff_time.StylePriority.UseFont = False
        Me.cellDiff_time.StylePriority.UseTextAlignment = False
        Me.cellDiff_time.Text = "diff time"
        Me.cellDiff_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellDiff_time.Visible = False
        '
        'cellDiff_qty
        '
        Me.cellDiff_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDiff_qty.LocationFloat = New DevExpress.Utils.PointFloat(512.8894!, 25.0!)
        Me.cellDiff_qty.Name = "cellDiff_qty"
        Me.cellDiff_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiff_qty.SizeF = New System.Drawing.SizeF(86.74728!, 19.16667!)
        Me.cellDiff_qty.StylePriority.UseFont = False
        Me.cellDiff_qty.StylePriority.UseTextAlignment = False
        Me.cellDiff_qty.Text = "cdiff qty"
        Me.cellDiff_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellDiff_qty.Visible = False
        '
        'cellTarget_qty
        '
        Me.cellTarget_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTarget_qty.LocationFloat = New DevExpress.Utils.PointFloat(426.1421!, 25.0!)
        Me.cellTarget_qty.Name = "cellTarget_qty"
        Me.cellTarget_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTarget_qty.SizeF = New System.Drawing.SizeF(86.74728!, 19.16667!)
        Me.cellTarget_qty.StylePriority.UseFont = False
        Me.cellTarget_qty.StylePriority.UseTextAlignment = False
        Me.cellTarget_qty.Text = "target qty"
        Me.cellTarget_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellTarget_qty.Visible = False
        '
        'cellMachine_id
        '
        Me.cellMachine_id.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMachine_id.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 0.0!)
        Me.cellMachine_id.Name = "cellMachine_id"
        Me.cellMachine_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMachine_id.SizeF = New System.Drawing.SizeF(155.9003!, 25.0!)
        Me.cellMachine_id.StylePriority.UseFont = False
        Me.cellMachine_id.StylePriority.UseTextAlignment = False
        Me.cellMachine_id.Text = "cellMachine_id"
        Me.cellMachine_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable4
        '
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(859.8788!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(239.121!, 25.0!)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTO, Me.cellM, Me.cellP, Me.cellQ, Me.cellOEE})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'cellTO
        '
        Me.cellTO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTO.Name = "cellTO"
        Me.cellTO.StylePriority.UseFont = False
        Me.cellTO.StylePriority.UseTextAlignment = False
        Me.cellTO.Text = "cellTO"
        Me.cellTO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellTO.Weight = 1.0R
        '
        'cellM
        '
        Me.cellM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellM.Name = "cellM"
        Me.cellM.StylePriority.UseFont = False
        Me.cellM.StylePriority.UseTextAlignment = False
        Me.cellM.Text = "cellM"
        Me.cellM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellM.Weight = 1.0R
        '
        'cellP
        '
        Me.cellP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellP.Name = "cellP"
        Me.cellP.StylePriority.UseFont = False
        Me.cellP.StylePriority.UseTextAlignment = False
        Me.cellP.Text = "cellP"
        Me.cellP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellP.Weight = 1.0R
        '
        'cellQ
        '
        Me.cellQ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQ.Name = "cellQ"
        Me.cellQ.StylePriority.UseFont = False
        Me.cellQ.StylePriority.UseTextAlignment = False
        Me.cellQ.Text = "cellQ"
        Me.cellQ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellQ.Weight = 1.0R
        '
        'cellOEE
        '
        Me.cellOEE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellOEE.Name = "cellOEE"
        Me.cellOEE.StylePriority.UseFont = False
        Me.cellOEE.StylePriority.UseTextAlignment = False
        Me.cellOEE.Text = "cellOEE"
        Me.cellOEE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellOEE.Weight = 1.0R
        '
        'XrTable2
        '
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(165.9003!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(693.9783!, 25.0!)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellEarned_hours, Me.cellRun_time, Me.cellStop_time, Me.cellPlaned_prod_time, Me.cellEarned_planed, Me.cellNon_scheduled_time, Me.cellNon_prod_time, Me.cellScrap_hours})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellEarned_hours
        '
        Me.cellEarned_hours.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellEarned_hours.Name = "cellEarned_hours"
        Me.cellEarned_hours.StylePriority.UseFont = False
        Me.cellEarned_hours.StylePriority.UseTextAlignment = False
        Me.cellEarned_hours.Text = "cellEarned_hours"
        Me.cellEarned_hours.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellEarned_hours.Weight = 1.0R
        '
        'cellRun_time
        '
        Me.cellRun_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRun_time.Name = "cellRun_time"
        Me.cellRun_time.StylePriority.UseFont = False
        Me.cellRun_time.StylePriority.UseTextAlignment = False
        Me.cellRun_time.Text = "cellRun_time"
        Me.cellRun_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellRun_time.Weight = 1.0R
        '
        'cellStop_time
        '
        Me.cellStop_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStop_time.Name = "cellStop_time"
        Me.cellStop_time.StylePriority.UseFont = False
        Me.cellStop_time.StylePriority.UseTextAlignment = False
        Me.cellStop_time.Text = "cellStop_time"
        Me.cellStop_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellStop_time.Weight = 1.0R
        '
        'cellPlaned_prod_time
        '
        Me.cellPlaned_prod_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPlaned_prod_time.Name = "cellPlaned_prod_time"
        Me.cellPlaned_prod_time.StylePriority.UseFont = False
        Me.cellPlaned_prod_time.StylePriority.UseTextAlignment = False
        Me.cellPlaned_prod_time.Text = "cellPlaned_prod_time"
        Me.cellPlaned_prod_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellPlaned_prod_time.Weight = 1.0R
        '
        'cellEarned_planed
        '
        Me.cellEarned_planed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellEarned_planed.Name = "cellEarned_planed"
        Me.cellEarned_planed.StylePriority.UseFont = False
        Me.cellEarned_planed.StylePriority.UseTextAlignment = False
        Me.cellEarned_planed.Text = "cellEarned_planed"
        Me.cellEarned_planed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellEarned_planed.Weight = 1.0R
        '
        'cellNon_scheduled_time
        '
        Me.cellNon_scheduled_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNon_scheduled_time.Name = "cellNon_scheduled_time"
        Me.cellNon_scheduled_time.StylePriority.UseFont = False
        Me.cellNon_scheduled_time.StylePriority.UseTextAlignment = False
        Me.cellNon_scheduled_time.Text = "cellNon_scheduled_time"
        Me.cellNon_scheduled_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellNon_scheduled_time.Weight = 1.0R
        '
        'cellNon_prod_time
        '
        Me.cellNon_prod_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNon_prod_time.Name = "cellNon_prod_time"
        Me.cellNon_prod_time.StylePriority.UseFont = False
        Me.cellNon_prod_time.StylePriority.UseTextAlignment = False
        Me.cellNon_prod_time.Text = "cellNon_prod_time"
        Me.cellNon_prod_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellNon_prod_time.Weight = 1.0R
        '
        'cellScrap_hours
        '
        Me.cellScrap_hours.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellScrap_hours.Name = "cellScrap_hours"
        Me.cellScrap_hours.StylePriority.UseFont = False
        Me.cellScrap_hours.StylePriority.UseTextAlignment = False
        Me.cellScrap_hours.Text = "cellScrap_hours"
        Me.cellScrap_hours.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellScrap_hours.Weight = 1.0R
        '
        'cellMachine_description
        '
        Me.cellMachine_description.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMachine_description.LocationFloat = New DevExpress.Utils.PointFloat(10.00012!, 25.0!)
        Me.cellMachine_description.Name = "cellMachine_description"
        Me.cellMachine_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMachine_description.SizeF = New System.Drawing.SizeF(155.9001!, 19.16667!)
        Me.cellMachine_description.StylePriority.UseFont = False
        Me.cellMachine_description.StylePriority.UseTextAlignment = False
        Me.cellMachine_description.Text = "cellMachine_description"
        Me.cellMachine_description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 44.16669!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'group_header
        '
        Me.group_header.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel5})
        Me.group_header.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("group_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.group_header.HeightF = 39.4584!
        Me.group_header.KeepTogether = True
        Me.group_header.Level = 1
        Me.group_header.Name = "group_header"
        GroupSortingSummary2.FieldName = "cfSort_A"
        GroupSortingSummary2.Function = DevExpress.XtraReports.UI.SortingSummaryFunction.Custom
        Me.group_header.SortingSummary = GroupSortingSummary2
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[group_id]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(10.00012!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(155.9003!, 19.16669!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[group_description]")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(10.00009!, 19.16669!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(329.3947!, 19.16669!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel2"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
