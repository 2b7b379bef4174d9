Partial Class fensavo_report_production_report_work_order
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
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
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary38 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary40 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_production_report_work_order))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.ghSelection = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblWork_order_selection = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_list = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghWorkOrder = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblWork_order = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblWorkOrderOverview = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWorkOrderNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghOverview = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblOverview_produced_per_hour = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOverview_planned_quantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCard_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOp_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblStop_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_stop_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRun_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStart_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSetup_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghProduced_quantity = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduced_per_hour = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_quantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProduced_quantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGood_quantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblScrap_quantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblProducedQuantityHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReal_speed = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTarget_speed = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAvailability = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProductivity = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblQuality = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOee = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblProductionDataHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghMan_data = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblManning_efficiency = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblTotal_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_man_factor_setup = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_man_factor_run = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_stop_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRun_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMan_data = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_run_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSetup_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlanned_setup_time_man = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblStop_reason = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_group = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_time_min = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_percent_of_stops = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader6 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine17 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblStopReasonHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblStop_percent_of_stops_no_prod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_time_min_no_prod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_group_no_prod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_reason_no_prod = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader7 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblStopReasonNoProductionHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine18 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblOverview_planned_runtime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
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
        'ghSelection
        '
        Me.ghSelection.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblWork_order_selection, Me.lblMachine_list, Me.lblZone, Me.XrLine4, Me.lblDepartment, Me.lblCategory, Me.lblShift, Me.lblDate})
        Me.ghSelection.HeightF = 102.0833!
        Me.ghSelection.Level = 5
        Me.ghSelection.Name = "ghSelection"
        '
        'lblWork_order_selection
        '
        Me.lblWork_order_selection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblWork_order_selection.LocationFloat = New DevExpress.Utils.PointFloat(362.2086!, 75.0!)
        Me.lblWork_order_selection.Name = "lblWork_order_selection"
        Me.lblWork_order_selection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWork_order_selection.SizeF = New System.Drawing.SizeF(394.7913!, 25.0!)
        Me.lblWork_order_selection.StylePriority.UseFont = False
        Me.lblWork_order_selection.StylePriority.UseTextAlignment = False
        Me.lblWork_order_selection.Text = "work order: ? - ?"
        Me.lblWork_order_selection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine_list
        '
        Me.lblMachine_list.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine_list.LocationFloat = New DevExpress.Utils.PointFloat(362.2086!, 50.00006!)
        Me.lblMachine_list.Name = "lblMachine_list"
        Me.lblMachine_list.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_list.SizeF = New System.Drawing.SizeF(394.7916!, 25.0!)
        Me.lblMachine_list.StylePriority.UseFont = False
        Me.lblMachine_list.StylePriority.UseTextAlignment = False
        Me.lblMachine_list.Text = "Maskin: 100 - B200"
        Me.lblMachine_list.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 50.00006!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(336.8751!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'lblDepartment
        '
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 25.00006!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(336.8751!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(362.2086!, 25.00006!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(394.7916!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 75.0!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(336.875!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: ? - ?"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(10.00019!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(746.9999!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.lblCreated_date, Me.lblCompany, Me.lblTitle, Me.XrPageInfo1, Me.XrLine1})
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
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(362.2086!, 17.79165!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCreated_date
        '
        Me.lblCreated_date.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Now()")})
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
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.999999!, 74.54165!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(685.15!, 22.99999!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(9.999999!, 37.99999!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(746.9999!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Production report work order"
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
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54168!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(767.0!, 2.0!)
        '
        'ghWorkOrder
        '
        Me.ghWorkOrder.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblWork_order, Me.XrLine2, Me.XrLine11, Me.lblWorkOrderOverview, Me.lblWorkOrderNo})
        Me.ghWorkOrder.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("card_no", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghWorkOrder.HeightF = 74.99994!
        Me.ghWorkOrder.Level = 4
        Me.ghWorkOrder.Name = "ghWorkOrder"
        Me.ghWorkOrder.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        '
        'lblWork_order
        '
        Me.lblWork_order.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.33329!)
        Me.lblWork_order.Multiline = True
        Me.lblWork_order.Name = "lblWork_order"
        Me.lblWork_order.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWork_order.SizeF = New System.Drawing.SizeF(163.8748!, 39.58333!)
        Me.lblWork_order.StylePriority.UseFont = False
        Me.lblWork_order.StylePriority.UseTextAlignment = False
        Me.lblWork_order.Text = "work order"
        Me.lblWork_order.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.9166!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(767.0!, 2.083336!)
        '
        'XrLine11
        '
        Me.XrLine11.LineWidth = 2
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.24996!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(767.0009!, 2.083334!)
        '
        'lblWorkOrderOverview
        '
        Me.lblWorkOrderOverview.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWorkOrderOverview.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 11.66666!)
        Me.lblWorkOrderOverview.Multiline = True
        Me.lblWorkOrderOverview.Name = "lblWorkOrderOverview"
        Me.lblWorkOrderOverview.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWorkOrderOverview.SizeF = New System.Drawing.SizeF(766.9998!, 19.58332!)
        Me.lblWorkOrderOverview.StylePriority.UseFont = False
        Me.lblWorkOrderOverview.StylePriority.UseTextAlignment = False
        Me.lblWorkOrderOverview.Text = "Work order overview"
        Me.lblWorkOrderOverview.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWorkOrderNo
        '
        Me.lblWorkOrderNo.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_card_history].[work_order_no]")})
        Me.lblWorkOrderNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorkOrderNo.LocationFloat = New DevExpress.Utils.PointFloat(163.8748!, 33.33329!)
        Me.lblWorkOrderNo.Multiline = True
        Me.lblWorkOrderNo.Name = "lblWorkOrderNo"
        Me.lblWorkOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWorkOrderNo.SizeF = New System.Drawing.SizeF(603.125!, 39.58333!)
        Me.lblWorkOrderNo.StylePriority.UseFont = False
        Me.lblWorkOrderNo.StylePriority.UseTextAlignment = False
        Me.lblWorkOrderNo.Text = "Work order no"
        Me.lblWorkOrderNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ghOverview
        '
        Me.ghOverview.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblOverview_planned_runtime, Me.XrLabel45, Me.lblOverview_produced_per_hour, Me.XrLabel35, Me.XrLabel36, Me.lblOverview_planned_quantity, Me.lblTool, Me.XrLabel33, Me.lblCard_no, Me.XrLabel18, Me.XrLabel20, Me.lblOp_no, Me.XrLabel1, Me.lblPart_description, Me.lblPart_no, Me.XrLabel3, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.lblTotal_time, Me.XrLine6, Me.XrLine7, Me.lblStop_time, Me.lblTotal_stop_time, Me.lblRun_time, Me.lblStop_date, Me.lblStart_date, Me.lblMachine_id, Me.lblSetup_time, Me.XrLabel27})
        Me.ghOverview.HeightF = 185.9998!
        Me.ghOverview.Level = 3
        Me.ghOverview.Name = "ghOverview"
        '
        'lblOverview_produced_per_hour
        '
        Me.lblOverview_produced_per_hour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_produced_per_hour.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 22.99998!)
        Me.lblOverview_produced_per_hour.Multiline = True
        Me.lblOverview_produced_per_hour.Name = "lblOverview_produced_per_hour"
        Me.lblOverview_produced_per_hour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOverview_produced_per_hour.SizeF = New System.Drawing.SizeF(241.892!, 23.0!)
        Me.lblOverview_produced_per_hour.StylePriority.UseFont = False
        Me.lblOverview_produced_per_hour.StylePriority.UseTextAlignment = False
        Me.lblOverview_produced_per_hour.Text = "antal/h"
        Me.lblOverview_produced_per_hour.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel35
        '
        Me.XrLabel35.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(([stop_time_during_prod_time] + [run_time]) / 3600" & ControlChars.Lf & "<>0, [prod_qty] /  (([stop_time_during_prod_time] + [run_time]) / 3600" & ControlChars.Lf & "), 0)")})
        Me.XrLabel35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(628.0593!, 22.99999!)
        Me.XrLabel35.Multiline = True
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(138.9416!, 23.0!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel35.Summary = XrSummary1
        Me.XrLabel35.Text = "XrLabel5"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel35.TextFormatString = "{0:0.00}"
        '
        'XrLabel36
        '
        Me.XrLabel36.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_qty]")})
        Me.XrLabel36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(628.0593!, 0.0!)
        Me.XrLabel36.Multiline = True
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(138.9416!, 23.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel36.Summary = XrSummary2
        Me.XrLabel36.Text = "XrLabel5"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel36.TextFormatString = "{0:0.##}"
        '
        'lblOverview_planned_quantity
        '
        Me.lblOverview_planned_quantity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_planned_quantity.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 0.0!)
        Me.lblOverview_planned_quantity.Multiline = True
        Me.lblOverview_planned_quantity.Name = "lblOverview_planned_quantity"
        Me.lblOverview_planned_quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOverview_planned_quantity.SizeF = New System.Drawing.SizeF(241.892!, 23.0!)
        Me.lblOverview_planned_quantity.StylePriority.UseFont = False
        Me.lblOverview_planned_quantity.StylePriority.UseTextAlignment = False
        Me.lblOverview_planned_quantity.Text = "palnerad mängd (st)"
        Me.lblOverview_planned_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool
        '
        Me.lblTool.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTool.LocationFloat = New DevExpress.Utils.PointFloat(0.0007944107!, 114.9999!)
        Me.lblTool.Multiline = True
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblTool.StylePriority.UseFont = False
        Me.lblTool.StylePriority.UseTextAlignment = False
        Me.lblTool.Text = "part description"
        Me.lblTool.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[tool_id]")})
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(148.0488!, 114.9999!)
        Me.XrLabel33.Multiline = True
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel33.Summary = XrSummary3
        Me.XrLabel33.Text = "XrLabel5"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel33.TextFormatString = "{0:0.00}"
        '
        'lblCard_no
        '
        Me.lblCard_no.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCard_no.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCard_no.Multiline = True
        Me.lblCard_no.Name = "lblCard_no"
        Me.lblCard_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCard_no.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblCard_no.StylePriority.UseFont = False
        Me.lblCard_no.StylePriority.UseTextAlignment = False
        Me.lblCard_no.Text = "card no"
        Me.lblCard_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[card_no]")})
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 0.0!)
        Me.XrLabel18.Multiline = True
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel18.Summary = XrSummary4
        Me.XrLabel18.Text = "XrLabel5"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel18.TextFormatString = "{0:0.00}"
        '
        'XrLabel20
        '
        Me.XrLabel20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[op_number]")})
        Me.XrLabel20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 22.99999!)
        Me.XrLabel20.Multiline = True
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = XrSummary5
        Me.XrLabel20.Text = "XrLabel5"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblOp_no
        '
        Me.lblOp_no.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOp_no.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.99999!)
        Me.lblOp_no.Multiline = True
        Me.lblOp_no.Name = "lblOp_no"
        Me.lblOp_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOp_no.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblOp_no.StylePriority.UseFont = False
        Me.lblOp_no.StylePriority.UseTextAlignment = False
        Me.lblOp_no.Text = "op no"
        Me.lblOp_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_description]")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 91.99989!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel1.Summary = XrSummary6
        Me.XrLabel1.Text = "XrLabel5"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel1.TextFormatString = "{0:0.00}"
        '
        'lblPart_description
        '
        Me.lblPart_description.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_description.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 91.99989!)
        Me.lblPart_description.Multiline = True
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_description.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblPart_description.StylePriority.UseFont = False
        Me.lblPart_description.StylePriority.UseTextAlignment = False
        Me.lblPart_description.Text = "part description"
        Me.lblPart_description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPart_no
        '
        Me.lblPart_no.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_no.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 69.00001!)
        Me.lblPart_no.Multiline = True
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblPart_no.StylePriority.UseFont = False
        Me.lblPart_no.StylePriority.UseTextAlignment = False
        Me.lblPart_no.Text = "part_no"
        Me.lblPart_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_no]")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 69.00001!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = XrSummary7
        Me.XrLabel3.Text = "XrLabel5"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel3.TextFormatString = "{0:0.00}"
        '
        'XrLabel10
        '
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([stop_time_during_prod_time] + [run_time]) / 3600")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 160.9791!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(137.274!, 23.02071!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = XrSummary8
        Me.XrLabel10.Text = "XrLabel6"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel10.TextFormatString = "{0:0.00}"
        '
        'XrLabel11
        '
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_date]")})
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 160.9998!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel11.Summary = XrSummary9
        Me.XrLabel11.Text = "XrLabel7"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[start_date]")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 137.9999!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(198.8271!, 23.00001!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary10
        Me.XrLabel12.Text = "XrLabel6"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel13
        '
        Me.XrLabel13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(148.048!, 45.99999!)
        Me.XrLabel13.Multiline = True
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(198.8271!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel13.Summary = XrSummary11
        Me.XrLabel13.Text = "XrLabel5"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel13.TextFormatString = "{0:0.00}"
        '
        'XrLabel15
        '
        Me.XrLabel15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([stop_time_during_prod_time]-[setup_time])/3600")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 135.8955!)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(100.8157!, 23.00002!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = XrSummary12
        Me.XrLabel15.Text = "XrLabel1"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel15.TextFormatString = "{0:0.00}"
        '
        'XrLabel16
        '
        Me.XrLabel16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([stop_time_during_prod_time]) / 3600")})
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 89.89551!)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(137.274!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = XrSummary13
        Me.XrLabel16.Text = "XrLabel1"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel16.TextFormatString = "{0:0.00}"
        '
        'XrLabel17
        '
        Me.XrLabel17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[run_time]/3600")})
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 66.89555!)
        Me.XrLabel17.Multiline = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(137.274!, 23.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel17.Summary = XrSummary14
        Me.XrLabel17.Text = "XrLabel1"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel17.TextFormatString = "{0:0.00}"
        '
        'lblTotal_time
        '
        Me.lblTotal_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_time.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 160.9998!)
        Me.lblTotal_time.Multiline = True
        Me.lblTotal_time.Name = "lblTotal_time"
        Me.lblTotal_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_time.SizeF = New System.Drawing.SizeF(241.8925!, 23.0!)
        Me.lblTotal_time.StylePriority.UseFont = False
        Me.lblTotal_time.StylePriority.UseTextAlignment = False
        Me.lblTotal_time.Text = "Total tid (tim)"
        Me.lblTotal_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine6
        '
        Me.XrLine6.LineWidth = 2
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 183.9998!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(765.3336!, 2.0!)
        '
        'XrLine7
        '
        Me.XrLine7.LineWidth = 2
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 158.8956!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(379.1664!, 2.083519!)
        '
        'lblStop_time
        '
        Me.lblStop_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_time.LocationFloat = New DevExpress.Utils.PointFloat(416.375!, 135.8955!)
        Me.lblStop_time.Multiline = True
        Me.lblStop_time.Name = "lblStop_time"
        Me.lblStop_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_time.SizeF = New System.Drawing.SizeF(211.6844!, 22.99999!)
        Me.lblStop_time.StylePriority.UseFont = False
        Me.lblStop_time.StylePriority.UseTextAlignment = False
        Me.lblStop_time.Text = "Stopptid (tim)"
        Me.lblStop_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTotal_stop_time
        '
        Me.lblTotal_stop_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_stop_time.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 89.89546!)
        Me.lblTotal_stop_time.Multiline = True
        Me.lblTotal_stop_time.Name = "lblTotal_stop_time"
        Me.lblTotal_stop_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_stop_time.SizeF = New System.Drawing.SizeF(241.8925!, 22.99999!)
        Me.lblTotal_stop_time.StylePriority.UseFont = False
        Me.lblTotal_stop_time.StylePriority.UseTextAlignment = False
        Me.lblTotal_stop_time.Text = "totalstopptid"
        Me.lblTotal_stop_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRun_time
        '
        Me.lblRun_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRun_time.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 66.89555!)
        Me.lblRun_time.Multiline = True
        Me.lblRun_time.Name = "lblRun_time"
        Me.lblRun_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRun_time.SizeF = New System.Drawing.SizeF(241.8925!, 23.0!)
        Me.lblRun_time.StylePriority.UseFont = False
        Me.lblRun_time.StylePriority.UseTextAlignment = False
        Me.lblRun_time.Text = "körtid"
        Me.lblRun_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStop_date
        '
        Me.lblStop_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_date.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 160.9998!)
        Me.lblStop_date.Multiline = True
        Me.lblStop_date.Name = "lblStop_date"
        Me.lblStop_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_date.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblStop_date.StylePriority.UseFont = False
        Me.lblStop_date.StylePriority.UseTextAlignment = False
        Me.lblStop_date.Text = "sluttid"
        Me.lblStop_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStart_date
        '
        Me.lblStart_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart_date.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.9999!)
        Me.lblStart_date.Multiline = True
        Me.lblStart_date.Name = "lblStart_date"
        Me.lblStart_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStart_date.SizeF = New System.Drawing.SizeF(148.048!, 23.00001!)
        Me.lblStart_date.StylePriority.UseFont = False
        Me.lblStart_date.StylePriority.UseTextAlignment = False
        Me.lblStart_date.Text = "Starttid"
        Me.lblStart_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_id.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.99999!)
        Me.lblMachine_id.Multiline = True
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_id.SizeF = New System.Drawing.SizeF(148.048!, 23.0!)
        Me.lblMachine_id.StylePriority.UseFont = False
        Me.lblMachine_id.StylePriority.UseTextAlignment = False
        Me.lblMachine_id.Text = "Maskin"
        Me.lblMachine_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSetup_time
        '
        Me.lblSetup_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetup_time.LocationFloat = New DevExpress.Utils.PointFloat(416.375!, 112.8955!)
        Me.lblSetup_time.Multiline = True
        Me.lblSetup_time.Name = "lblSetup_time"
        Me.lblSetup_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSetup_time.SizeF = New System.Drawing.SizeF(211.6844!, 22.99999!)
        Me.lblSetup_time.StylePriority.UseFont = False
        Me.lblSetup_time.StylePriority.UseTextAlignment = False
        Me.lblSetup_time.Text = "ställtid (time)"
        Me.lblSetup_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[setup_time]/3600")})
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 112.8955!)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(100.8157!, 23.00002!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel27.Summary = XrSummary15
        Me.XrLabel27.Text = "XrLabel1"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel27.TextFormatString = "{0:0.00}"
        '
        'ghProduced_quantity
        '
        Me.ghProduced_quantity.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel31, Me.lblProduced_per_hour, Me.lblPlanned_quantity, Me.XrLabel5, Me.XrLabel14, Me.lblProduced_quantity, Me.lblGood_quantity, Me.XrLabel2, Me.lblScrap_quantity, Me.XrLabel21, Me.XrLine5, Me.XrLine13, Me.lblProducedQuantityHeader})
        Me.ghProduced_quantity.HeightF = 102.6667!
        Me.ghProduced_quantity.Level = 1
        Me.ghProduced_quantity.Name = "ghProduced_quantity"
        '
        'XrLabel31
        '
        Me.XrLabel31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(([stop_time_during_prod_time] + [run_time]) / 3600" & ControlChars.Lf & "<>0, [prod_qty] /  (([stop_time_during_prod_time] + [run_time]) / 3600" & ControlChars.Lf & "), 0)")})
        Me.XrLabel31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(626.3927!, 54.66665!)
        Me.XrLabel31.Multiline = True
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(138.9416!, 23.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel31.Summary = XrSummary16
        Me.XrLabel31.Text = "XrLabel5"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel31.TextFormatString = "{0:0.00}"
        '
        'lblProduced_per_hour
        '
        Me.lblProduced_per_hour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduced_per_hour.LocationFloat = New DevExpress.Utils.PointFloat(386.1667!, 54.66665!)
        Me.lblProduced_per_hour.Multiline = True
        Me.lblProduced_per_hour.Name = "lblProduced_per_hour"
        Me.lblProduced_per_hour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProduced_per_hour.SizeF = New System.Drawing.SizeF(240.2259!, 23.0!)
        Me.lblProduced_per_hour.StylePriority.UseFont = False
        Me.lblProduced_per_hour.StylePriority.UseTextAlignment = False
        Me.lblProduced_per_hour.Text = "antal/h"
        Me.lblProduced_per_hour.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPlanned_quantity
        '
        Me.lblPlanned_quantity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPlanned_quantity.LocationFloat = New DevExpress.Utils.PointFloat(386.1667!, 31.66666!)
        Me.lblPlanned_quantity.Multiline = True
        Me.lblPlanned_quantity.Name = "lblPlanned_quantity"
        Me.lblPlanned_quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_quantity.SizeF = New System.Drawing.SizeF(241.8927!, 23.0!)
        Me.lblPlanned_quantity.StylePriority.UseFont = False
        Me.lblPlanned_quantity.StylePriority.UseTextAlignment = False
        Me.lblPlanned_quantity.Text = "palnerad mängd (st)"
        Me.lblPlanned_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_qty]")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 31.66666!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(137.274!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel5.Summary = XrSummary17
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel5.TextFormatString = "{0:0.##}"
        '
        'XrLabel14
        '
        Me.XrLabel14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[prod_qty]")})
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 31.66666!)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(138.3155!, 23.00001!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel14.Summary = XrSummary18
        Me.XrLabel14.Text = "XrLabel5"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel14.TextFormatString = "{0:0.00}"
        '
        'lblProduced_quantity
        '
        Me.lblProduced_quantity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblProduced_quantity.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.66666!)
        Me.lblProduced_quantity.Multiline = True
        Me.lblProduced_quantity.Name = "lblProduced_quantity"
        Me.lblProduced_quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProduced_quantity.SizeF = New System.Drawing.SizeF(209.6011!, 23.00001!)
        Me.lblProduced_quantity.StylePriority.UseFont = False
        Me.lblProduced_quantity.StylePriority.UseTextAlignment = False
        Me.lblProduced_quantity.Text = "Producerad mängd (st)"
        Me.lblProduced_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblGood_quantity
        '
        Me.lblGood_quantity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblGood_quantity.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.66663!)
        Me.lblGood_quantity.Multiline = True
        Me.lblGood_quantity.Name = "lblGood_quantity"
        Me.lblGood_quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGood_quantity.SizeF = New System.Drawing.SizeF(209.6011!, 22.99999!)
        Me.lblGood_quantity.StylePriority.UseFont = False
        Me.lblGood_quantity.StylePriority.UseTextAlignment = False
        Me.lblGood_quantity.Text = "Prima antal (st)"
        Me.lblGood_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[good_prod_qty]")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 54.66663!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(138.3155!, 22.99999!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary19
        Me.XrLabel2.Text = "XrLabel5"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel2.TextFormatString = "{0:0.00}"
        '
        'lblScrap_quantity
        '
        Me.lblScrap_quantity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblScrap_quantity.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 77.66665!)
        Me.lblScrap_quantity.Multiline = True
        Me.lblScrap_quantity.Name = "lblScrap_quantity"
        Me.lblScrap_quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrap_quantity.SizeF = New System.Drawing.SizeF(209.6011!, 23.0!)
        Me.lblScrap_quantity.StylePriority.UseFont = False
        Me.lblScrap_quantity.StylePriority.UseTextAlignment = False
        Me.lblScrap_quantity.Text = "Kasserat mängd (st)"
        Me.lblScrap_quantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[scrap_qty]")})
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 77.66665!)
        Me.XrLabel21.Multiline = True
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(138.3155!, 23.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel21.Summary = XrSummary20
        Me.XrLabel21.Text = "XrLabel5"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel21.TextFormatString = "{0:0.00}"
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.6667!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(767.0!, 2.0!)
        '
        'XrLine13
        '
        Me.XrLine13.LineWidth = 2
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.58327!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(767.0009!, 2.083334!)
        '
        'lblProducedQuantityHeader
        '
        Me.lblProducedQuantityHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblProducedQuantityHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 11.45831!)
        Me.lblProducedQuantityHeader.Multiline = True
        Me.lblProducedQuantityHeader.Name = "lblProducedQuantityHeader"
        Me.lblProducedQuantityHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProducedQuantityHeader.SizeF = New System.Drawing.SizeF(766.9998!, 18.12502!)
        Me.lblProducedQuantityHeader.StylePriority.UseFont = False
        Me.lblProducedQuantityHeader.StylePriority.UseTextAlignment = False
        Me.lblProducedQuantityHeader.Text = "producerad mängd"
        Me.lblProducedQuantityHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine8, Me.XrLabel32, Me.lblReal_speed, Me.XrLabel34, Me.lblTarget_speed, Me.lblAvailability, Me.XrLabel39, Me.lblProductivity, Me.XrLabel41, Me.lblQuality, Me.XrLabel43, Me.XrLine3, Me.XrLabel46, Me.lblOee, Me.XrLine14, Me.lblProductionDataHeader})
        Me.GroupHeader1.HeightF = 126.4185!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLine8
        '
        Me.XrLine8.LineWidth = 2
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 124.4185!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(767.0!, 2.0!)
        '
        'XrLabel32
        '
        Me.XrLabel32.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([run_time] / 3600.0 = 0, 0, [prod_qty] / ([run_time] / 3600.0))")})
        Me.XrLabel32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 30.41844!)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(138.3155!, 23.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel32.Summary = XrSummary21
        Me.XrLabel32.Text = "XrLabel5"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel32.TextFormatString = "{0:0.00}"
        '
        'lblReal_speed
        '
        Me.lblReal_speed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblReal_speed.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.41844!)
        Me.lblReal_speed.Multiline = True
        Me.lblReal_speed.Name = "lblReal_speed"
        Me.lblReal_speed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReal_speed.SizeF = New System.Drawing.SizeF(209.6011!, 22.99999!)
        Me.lblReal_speed.StylePriority.UseFont = False
        Me.lblReal_speed.StylePriority.UseTextAlignment = False
        Me.lblReal_speed.Text = "hastighet (st/h)"
        Me.lblReal_speed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel34
        '
        Me.XrLabel34.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_cycle_time]")})
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 53.4184!)
        Me.XrLabel34.Multiline = True
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(138.3155!, 23.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "NA"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel34.TextFormatString = "{0:0.00}"
        '
        'lblTarget_speed
        '
        Me.lblTarget_speed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTarget_speed.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.4184!)
        Me.lblTarget_speed.Multiline = True
        Me.lblTarget_speed.Name = "lblTarget_speed"
        Me.lblTarget_speed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTarget_speed.SizeF = New System.Drawing.SizeF(209.6011!, 23.0!)
        Me.lblTarget_speed.StylePriority.UseFont = False
        Me.lblTarget_speed.StylePriority.UseTextAlignment = False
        Me.lblTarget_speed.Text = "målhastighet (st/h)"
        Me.lblTarget_speed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAvailability
        '
        Me.lblAvailability.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblAvailability.LocationFloat = New DevExpress.Utils.PointFloat(387.8332!, 30.41844!)
        Me.lblAvailability.Multiline = True
        Me.lblAvailability.Name = "lblAvailability"
        Me.lblAvailability.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAvailability.SizeF = New System.Drawing.SizeF(240.2265!, 22.99999!)
        Me.lblAvailability.StylePriority.UseFont = False
        Me.lblAvailability.StylePriority.UseTextAlignment = False
        Me.lblAvailability.Text = "tillgänglighet"
        Me.lblAvailability.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel39
        '
        Me.XrLabel39.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[t_percent]")})
        Me.XrLabel39.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(628.0597!, 30.41844!)
        Me.XrLabel39.Multiline = True
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(138.9402!, 22.99999!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel39.Summary = XrSummary22
        Me.XrLabel39.Text = "XrLabel5"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel39.TextFormatString = "{0:0.00}"
        '
        'lblProductivity
        '
        Me.lblProductivity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblProductivity.LocationFloat = New DevExpress.Utils.PointFloat(387.8332!, 53.4184!)
        Me.lblProductivity.Multiline = True
        Me.lblProductivity.Name = "lblProductivity"
        Me.lblProductivity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProductivity.SizeF = New System.Drawing.SizeF(240.2265!, 23.0!)
        Me.lblProductivity.StylePriority.UseFont = False
        Me.lblProductivity.StylePriority.UseTextAlignment = False
        Me.lblProductivity.Text = "anläggningsutnytjande"
        Me.lblProductivity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel41
        '
        Me.XrLabel41.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[a_percent]")})
        Me.XrLabel41.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(628.0597!, 53.4184!)
        Me.XrLabel41.Multiline = True
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(138.9402!, 23.0!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel41.Summary = XrSummary23
        Me.XrLabel41.Text = "XrLabel5"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel41.TextFormatString = "{0:0.00}"
        '
        'lblQuality
        '
        Me.lblQuality.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblQuality.LocationFloat = New DevExpress.Utils.PointFloat(387.8332!, 76.41843!)
        Me.lblQuality.Multiline = True
        Me.lblQuality.Name = "lblQuality"
        Me.lblQuality.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQuality.SizeF = New System.Drawing.SizeF(240.2265!, 23.0!)
        Me.lblQuality.StylePriority.UseFont = False
        Me.lblQuality.StylePriority.UseTextAlignment = False
        Me.lblQuality.Text = "kvalitet"
        Me.lblQuality.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel43
        '
        Me.XrLabel43.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[k_percent]")})
        Me.XrLabel43.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(628.0597!, 76.41843!)
        Me.XrLabel43.Multiline = True
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(138.9402!, 23.0!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel43.Summary = XrSummary24
        Me.XrLabel43.Text = "XrLabel5"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel43.TextFormatString = "{0:0.00}"
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(387.8333!, 99.41842!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(379.1665!, 2.0!)
        '
        'XrLabel46
        '
        Me.XrLabel46.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[tak]")})
        Me.XrLabel46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(628.0597!, 101.4185!)
        Me.XrLabel46.Multiline = True
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(138.9402!, 23.00001!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel46.Summary = XrSummary25
        Me.XrLabel46.Text = "XrLabel5"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel46.TextFormatString = "{0:0.00}"
        '
        'lblOee
        '
        Me.lblOee.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOee.LocationFloat = New DevExpress.Utils.PointFloat(387.8332!, 101.4185!)
        Me.lblOee.Multiline = True
        Me.lblOee.Name = "lblOee"
        Me.lblOee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOee.SizeF = New System.Drawing.SizeF(240.2263!, 23.00001!)
        Me.lblOee.StylePriority.UseFont = False
        Me.lblOee.StylePriority.UseTextAlignment = False
        Me.lblOee.Text = "TAK"
        Me.lblOee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine14
        '
        Me.XrLine14.LineWidth = 2
        Me.XrLine14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.33513!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(767.0009!, 2.083334!)
        '
        'lblProductionDataHeader
        '
        Me.lblProductionDataHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblProductionDataHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.168434!)
        Me.lblProductionDataHeader.Multiline = True
        Me.lblProductionDataHeader.Name = "lblProductionDataHeader"
        Me.lblProductionDataHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProductionDataHeader.SizeF = New System.Drawing.SizeF(766.9998!, 19.16669!)
        Me.lblProductionDataHeader.StylePriority.UseFont = False
        Me.lblProductionDataHeader.StylePriority.UseTextAlignment = False
        Me.lblProductionDataHeader.Text = "produktionsdata"
        Me.lblProductionDataHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ghMan_data
        '
        Me.ghMan_data.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblManning_efficiency, Me.XrLabel47, Me.XrLine12, Me.lblTotal_time_man, Me.XrLabel26, Me.lblPlanned_man_factor_setup, Me.XrLabel25, Me.XrLabel4, Me.lblPlanned_man_factor_run, Me.lblTotal_stop_time_man, Me.lblStop_time_man, Me.XrLabel22, Me.XrLabel23, Me.lblRun_time_man, Me.XrLabel7, Me.lblMan_data, Me.XrLine9, Me.XrLine10, Me.XrLabel6, Me.lblPlanned_run_time_man, Me.XrLabel8, Me.lblSetup_time_man, Me.lblPlanned_setup_time_man, Me.XrLabel19})
        Me.ghMan_data.HeightF = 171.7918!
        Me.ghMan_data.Level = 2
        Me.ghMan_data.Name = "ghMan_data"
        '
        'lblManning_efficiency
        '
        Me.lblManning_efficiency.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblManning_efficiency.LocationFloat = New DevExpress.Utils.PointFloat(386.1671!, 54.79177!)
        Me.lblManning_efficiency.Multiline = True
        Me.lblManning_efficiency.Name = "lblManning_efficiency"
        Me.lblManning_efficiency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblManning_efficiency.SizeF = New System.Drawing.SizeF(241.8921!, 23.00001!)
        Me.lblManning_efficiency.StylePriority.UseFont = False
        Me.lblManning_efficiency.StylePriority.UseTextAlignment = False
        Me.lblManning_efficiency.Text = "bemanningseffektivitet"
        Me.lblManning_efficiency.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel47
        '
        Me.XrLabel47.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(isnull([run_time_man], 0) <> 0, isnull([planned_run_time_man], 0) / isnull([run_time_man], 0), 0) ")})
        Me.XrLabel47.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(628.0593!, 54.79177!)
        Me.XrLabel47.Multiline = True
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(136.232!, 23.0!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel47.Summary = XrSummary26
        Me.XrLabel47.Text = "XrLabel5"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel47.TextFormatString = "{0:0%}"
        '
        'XrLine12
        '
        Me.XrLine12.LineWidth = 2
        Me.XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 123.7919!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(379.1664!, 2.083519!)
        '
        'lblTotal_time_man
        '
        Me.lblTotal_time_man.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_time_man.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.8961!)
        Me.lblTotal_time_man.Multiline = True
        Me.lblTotal_time_man.Name = "lblTotal_time_man"
        Me.lblTotal_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_time_man.SizeF = New System.Drawing.SizeF(209.6011!, 22.99998!)
        Me.lblTotal_time_man.StylePriority.UseFont = False
        Me.lblTotal_time_man.StylePriority.UseTextAlignment = False
        Me.lblTotal_time_man.Text = "total tid (tim)"
        Me.lblTotal_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([run_time_man] + [stop_time_during_prod_time_man])/3600")})
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 125.8754!)
        Me.XrLabel26.Multiline = True
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(138.3155!, 23.02071!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel26.Summary = XrSummary27
        Me.XrLabel26.Text = "XrLabel6"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel26.TextFormatString = "{0:0.00}"
        '
        'lblPlanned_man_factor_setup
        '
        Me.lblPlanned_man_factor_setup.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPlanned_man_factor_setup.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 146.7918!)
        Me.lblPlanned_man_factor_setup.Multiline = True
        Me.lblPlanned_man_factor_setup.Name = "lblPlanned_man_factor_setup"
        Me.lblPlanned_man_factor_setup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_man_factor_setup.SizeF = New System.Drawing.SizeF(241.8926!, 23.00002!)
        Me.lblPlanned_man_factor_setup.StylePriority.UseFont = False
        Me.lblPlanned_man_factor_setup.StylePriority.UseTextAlignment = False
        Me.lblPlanned_man_factor_setup.Text = "planner man factor setup"
        Me.lblPlanned_man_factor_setup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[man_factor_setup_planned]")})
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(629.1016!, 146.7918!)
        Me.XrLabel25.Multiline = True
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(136.232!, 23.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel25.Summary = XrSummary28
        Me.XrLabel25.Text = "XrLabel5"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel25.TextFormatString = "{0:0.00}"
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[man_factor_run_planned]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 123.7918!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(136.232!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel4.Summary = XrSummary29
        Me.XrLabel4.Text = "XrLabel5"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel4.TextFormatString = "{0:0.00}"
        '
        'lblPlanned_man_factor_run
        '
        Me.lblPlanned_man_factor_run.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPlanned_man_factor_run.LocationFloat = New DevExpress.Utils.PointFloat(386.1667!, 123.7918!)
        Me.lblPlanned_man_factor_run.Multiline = True
        Me.lblPlanned_man_factor_run.Name = "lblPlanned_man_factor_run"
        Me.lblPlanned_man_factor_run.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_man_factor_run.SizeF = New System.Drawing.SizeF(241.8926!, 23.00002!)
        Me.lblPlanned_man_factor_run.StylePriority.UseFont = False
        Me.lblPlanned_man_factor_run.StylePriority.UseTextAlignment = False
        Me.lblPlanned_man_factor_run.Text = "planned man factor run"
        Me.lblPlanned_man_factor_run.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTotal_stop_time_man
        '
        Me.lblTotal_stop_time_man.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_stop_time_man.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.79176!)
        Me.lblTotal_stop_time_man.Multiline = True
        Me.lblTotal_stop_time_man.Name = "lblTotal_stop_time_man"
        Me.lblTotal_stop_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_stop_time_man.SizeF = New System.Drawing.SizeF(209.6011!, 23.0!)
        Me.lblTotal_stop_time_man.StylePriority.UseFont = False
        Me.lblTotal_stop_time_man.StylePriority.UseTextAlignment = False
        Me.lblTotal_stop_time_man.Text = "totalstopptid"
        Me.lblTotal_stop_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStop_time_man
        '
        Me.lblStop_time_man.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_time_man.LocationFloat = New DevExpress.Utils.PointFloat(33.79926!, 100.7919!)
        Me.lblStop_time_man.Multiline = True
        Me.lblStop_time_man.Name = "lblStop_time_man"
        Me.lblStop_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_time_man.SizeF = New System.Drawing.SizeF(175.8018!, 22.99999!)
        Me.lblStop_time_man.StylePriority.UseFont = False
        Me.lblStop_time_man.StylePriority.UseTextAlignment = False
        Me.lblStop_time_man.Text = "stopptid (tim)"
        Me.lblStop_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([stop_time_during_prod_time_man]) / 3600")})
        Me.XrLabel22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 54.79182!)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(137.274!, 23.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel22.Summary = XrSummary30
        Me.XrLabel22.Text = "XrLabel1"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel22.TextFormatString = "{0:0.00}"
        '
        'XrLabel23
        '
        Me.XrLabel23.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([stop_time_during_prod_time_man]-[setup_time_man])/3600")})
        Me.XrLabel23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 100.7918!)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(137.274!, 23.00002!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel23.Summary = XrSummary31
        Me.XrLabel23.Text = "XrLabel1"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel23.TextFormatString = "{0:0.00}"
        '
        'lblRun_time_man
        '
        Me.lblRun_time_man.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblRun_time_man.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.79177!)
        Me.lblRun_time_man.Multiline = True
        Me.lblRun_time_man.Name = "lblRun_time_man"
        Me.lblRun_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRun_time_man.SizeF = New System.Drawing.SizeF(209.6011!, 23.00002!)
        Me.lblRun_time_man.StylePriority.UseFont = False
        Me.lblRun_time_man.StylePriority.UseTextAlignment = False
        Me.lblRun_time_man.Text = "körid"
        Me.lblRun_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[run_time_man]/3600")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 31.79177!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(138.3154!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel7.Summary = XrSummary32
        Me.XrLabel7.Text = "XrLabel5"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel7.TextFormatString = "{0:0.00}"
        '
        'lblMan_data
        '
        Me.lblMan_data.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMan_data.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.12511!)
        Me.lblMan_data.Multiline = True
        Me.lblMan_data.Name = "lblMan_data"
        Me.lblMan_data.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMan_data.SizeF = New System.Drawing.SizeF(766.9998!, 19.58339!)
        Me.lblMan_data.StylePriority.UseFont = False
        Me.lblMan_data.StylePriority.UseTextAlignment = False
        Me.lblMan_data.Text = "bemanningsdata"
        Me.lblMan_data.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine9
        '
        Me.XrLine9.LineWidth = 2
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.70843!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(767.0009!, 2.083334!)
        '
        'XrLine10
        '
        Me.XrLine10.LineWidth = 2
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 169.7918!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(767.0!, 2.0!)
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(isnull([planned_run_time_man]) , 0, [planned_run_time_man]/3600)")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 31.79176!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(136.232!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary33
        Me.XrLabel6.Text = "XrLabel5"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel6.TextFormatString = "{0:0.00}"
        '
        'lblPlanned_run_time_man
        '
        Me.lblPlanned_run_time_man.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPlanned_run_time_man.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 31.79176!)
        Me.lblPlanned_run_time_man.Multiline = True
        Me.lblPlanned_run_time_man.Name = "lblPlanned_run_time_man"
        Me.lblPlanned_run_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_run_time_man.SizeF = New System.Drawing.SizeF(241.8921!, 23.00001!)
        Me.lblPlanned_run_time_man.StylePriority.UseFont = False
        Me.lblPlanned_run_time_man.StylePriority.UseTextAlignment = False
        Me.lblPlanned_run_time_man.Text = "plannerad körid"
        Me.lblPlanned_run_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[setup_time_man]/3600")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(209.6011!, 77.79181!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(138.3155!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel8.Summary = XrSummary34
        Me.XrLabel8.Text = "XrLabel5"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel8.TextFormatString = "{0:0.00}"
        '
        'lblSetup_time_man
        '
        Me.lblSetup_time_man.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblSetup_time_man.LocationFloat = New DevExpress.Utils.PointFloat(33.79926!, 77.79193!)
        Me.lblSetup_time_man.Multiline = True
        Me.lblSetup_time_man.Name = "lblSetup_time_man"
        Me.lblSetup_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSetup_time_man.SizeF = New System.Drawing.SizeF(175.8018!, 23.0!)
        Me.lblSetup_time_man.StylePriority.UseFont = False
        Me.lblSetup_time_man.StylePriority.UseTextAlignment = False
        Me.lblSetup_time_man.Text = "setup time"
        Me.lblSetup_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPlanned_setup_time_man
        '
        Me.lblPlanned_setup_time_man.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPlanned_setup_time_man.LocationFloat = New DevExpress.Utils.PointFloat(386.1667!, 77.79179!)
        Me.lblPlanned_setup_time_man.Multiline = True
        Me.lblPlanned_setup_time_man.Name = "lblPlanned_setup_time_man"
        Me.lblPlanned_setup_time_man.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlanned_setup_time_man.SizeF = New System.Drawing.SizeF(241.8926!, 23.00002!)
        Me.lblPlanned_setup_time_man.StylePriority.UseFont = False
        Me.lblPlanned_setup_time_man.StylePriority.UseTextAlignment = False
        Me.lblPlanned_setup_time_man.Text = "planner setup time"
        Me.lblPlanned_setup_time_man.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[planned_setup_time_man]/3600")})
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 77.79179!)
        Me.XrLabel19.Multiline = True
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(136.232!, 23.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel19.Summary = XrSummary35
        Me.XrLabel19.Text = "XrLabel5"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel19.TextFormatString = "{0:0.00}"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader2, Me.GroupHeader3, Me.GroupHeader6})
        Me.DetailReport.DataMember = "object_card_history.object_card_history_report_stopreason_list"
        Me.DetailReport.FilterString = "[prod_time] = 'yes'"
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.HeightF = 0.0!
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStop_reason, Me.lblStop_group, Me.lblStop_time_min, Me.lblStop_percent_of_stops, Me.XrLine15})
        Me.GroupHeader2.HeightF = 25.23219!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        '
        'lblStop_reason
        '
        Me.lblStop_reason.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason.LocationFloat = New DevExpress.Utils.PointFloat(0.0007947286!, 0.0!)
        Me.lblStop_reason.Multiline = True
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_reason.SizeF = New System.Drawing.SizeF(250.7056!, 23.0!)
        Me.lblStop_reason.StylePriority.UseFont = False
        Me.lblStop_reason.StylePriority.UseTextAlignment = False
        Me.lblStop_reason.Text = "Stopporsak"
        Me.lblStop_reason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStop_group
        '
        Me.lblStop_group.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_group.LocationFloat = New DevExpress.Utils.PointFloat(250.7064!, 0.0!)
        Me.lblStop_group.Multiline = True
        Me.lblStop_group.Name = "lblStop_group"
        Me.lblStop_group.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_group.SizeF = New System.Drawing.SizeF(253.7431!, 23.0!)
        Me.lblStop_group.StylePriority.UseFont = False
        Me.lblStop_group.StylePriority.UseTextAlignment = False
        Me.lblStop_group.Text = "Stopptyp"
        Me.lblStop_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStop_time_min
        '
        Me.lblStop_time_min.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_time_min.LocationFloat = New DevExpress.Utils.PointFloat(576.2985!, 0.0!)
        Me.lblStop_time_min.Multiline = True
        Me.lblStop_time_min.Name = "lblStop_time_min"
        Me.lblStop_time_min.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_time_min.SizeF = New System.Drawing.SizeF(112.9629!, 23.0!)
        Me.lblStop_time_min.StylePriority.UseFont = False
        Me.lblStop_time_min.StylePriority.UseTextAlignment = False
        Me.lblStop_time_min.Text = "Tid(min)"
        Me.lblStop_time_min.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStop_percent_of_stops
        '
        Me.lblStop_percent_of_stops.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_percent_of_stops.LocationFloat = New DevExpress.Utils.PointFloat(689.2614!, 0.0!)
        Me.lblStop_percent_of_stops.Multiline = True
        Me.lblStop_percent_of_stops.Name = "lblStop_percent_of_stops"
        Me.lblStop_percent_of_stops.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_percent_of_stops.SizeF = New System.Drawing.SizeF(77.73853!, 23.0!)
        Me.lblStop_percent_of_stops.StylePriority.UseFont = False
        Me.lblStop_percent_of_stops.StylePriority.UseTextAlignment = False
        Me.lblStop_percent_of_stops.Text = "% av ST"
        Me.lblStop_percent_of_stops.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine15
        '
        Me.XrLine15.LineWidth = 2
        Me.XrLine15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(767.0008!, 2.23217!)
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel9, Me.XrLabel24})
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.HeightF = 23.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrLabel30
        '
        Me.XrLabel30.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumPercentage([stop_time])")})
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(689.2614!, 0.0!)
        Me.XrLabel30.Multiline = True
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(77.73846!, 23.0!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel30.Summary = XrSummary36
        Me.XrLabel30.Text = "XrLabel9"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel30.TextFormatString = "{0:0.0%}"
        '
        'XrLabel29
        '
        Me.XrLabel29.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_group_description]")})
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(250.7064!, 0.0!)
        Me.XrLabel29.Multiline = True
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(253.7431!, 23.0!)
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "XrLabel15"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_reason_description]")})
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(69.7924!, 0.0!)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(180.914!, 23.0!)
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "XrLabel13"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time]*60)")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(576.2985!, 0.0!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(112.9629!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = XrSummary37
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel9.TextFormatString = "{0:0.0}"
        '
        'XrLabel24
        '
        Me.XrLabel24.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_reason]")})
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0007311503!, 0.0!)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(69.79166!, 23.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "XrLabel10"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine17, Me.lblStopReasonHeader})
        Me.GroupHeader6.HeightF = 41.6667!
        Me.GroupHeader6.Level = 2
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'XrLine17
        '
        Me.XrLine17.LineWidth = 2
        Me.XrLine17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 39.58337!)
        Me.XrLine17.Name = "XrLine17"
        Me.XrLine17.SizeF = New System.Drawing.SizeF(767.0009!, 2.083334!)
        '
        'lblStopReasonHeader
        '
        Me.lblStopReasonHeader.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopReasonHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblStopReasonHeader.Multiline = True
        Me.lblStopReasonHeader.Name = "lblStopReasonHeader"
        Me.lblStopReasonHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStopReasonHeader.SizeF = New System.Drawing.SizeF(766.9998!, 29.58333!)
        Me.lblStopReasonHeader.StylePriority.UseFont = False
        Me.lblStopReasonHeader.StylePriority.UseTextAlignment = False
        Me.lblStopReasonHeader.Text = "stopporsaker"
        Me.lblStopReasonHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader4, Me.GroupHeader5, Me.GroupHeader7})
        Me.DetailReport1.DataMember = "object_card_history.object_card_history_report_stopreason_list"
        Me.DetailReport1.FilterString = "[prod_time] <> 'yes'"
        Me.DetailReport1.Level = 1
        Me.DetailReport1.Name = "DetailReport1"
        '
        'Detail2
        '
        Me.Detail2.HeightF = 0.0!
        Me.Detail2.Name = "Detail2"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel37, Me.XrLabel38, Me.XrLabel40, Me.XrLabel42, Me.XrLabel44})
        Me.GroupHeader4.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader4.HeightF = 23.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrLabel37
        '
        Me.XrLabel37.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_reason]")})
        Me.XrLabel37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(0.0007311503!, 0.0!)
        Me.XrLabel37.Multiline = True
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(69.79166!, 23.0!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "XrLabel10"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time]*60)")})
        Me.XrLabel38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(576.2985!, 0.0!)
        Me.XrLabel38.Multiline = True
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(112.9629!, 23.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        XrSummary38.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel38.Summary = XrSummary38
        Me.XrLabel38.Text = "XrLabel9"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel38.TextFormatString = "{0:0.0}"
        '
        'XrLabel40
        '
        Me.XrLabel40.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_reason_description]")})
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(69.7924!, 0.0!)
        Me.XrLabel40.Multiline = True
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(180.914!, 23.0!)
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "XrLabel13"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel42
        '
        Me.XrLabel42.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[stop_group_description]")})
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(250.7064!, 0.0!)
        Me.XrLabel42.Multiline = True
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(253.7431!, 23.0!)
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "XrLabel15"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel44
        '
        Me.XrLabel44.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumPercentage([stop_time])")})
        Me.XrLabel44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(689.2614!, 0.0!)
        Me.XrLabel44.Multiline = True
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(77.73846!, 23.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel44.Summary = XrSummary39
        Me.XrLabel44.Text = "XrLabel9"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel44.TextFormatString = "{0:0.0%}"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine16, Me.lblStop_percent_of_stops_no_prod, Me.lblStop_time_min_no_prod, Me.lblStop_group_no_prod, Me.lblStop_reason_no_prod})
        Me.GroupHeader5.HeightF = 25.23219!
        Me.GroupHeader5.Level = 1
        Me.GroupHeader5.Name = "GroupHeader5"
        Me.GroupHeader5.RepeatEveryPage = True
        '
        'XrLine16
        '
        Me.XrLine16.LineWidth = 2
        Me.XrLine16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(767.0008!, 2.23217!)
        '
        'lblStop_percent_of_stops_no_prod
        '
        Me.lblStop_percent_of_stops_no_prod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_percent_of_stops_no_prod.LocationFloat = New DevExpress.Utils.PointFloat(687.5948!, 0.0!)
        Me.lblStop_percent_of_stops_no_prod.Multiline = True
        Me.lblStop_percent_of_stops_no_prod.Name = "lblStop_percent_of_stops_no_prod"
        Me.lblStop_percent_of_stops_no_prod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_percent_of_stops_no_prod.SizeF = New System.Drawing.SizeF(77.73853!, 23.0!)
        Me.lblStop_percent_of_stops_no_prod.StylePriority.UseFont = False
        Me.lblStop_percent_of_stops_no_prod.StylePriority.UseTextAlignment = False
        Me.lblStop_percent_of_stops_no_prod.Text = "% av ST"
        Me.lblStop_percent_of_stops_no_prod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStop_time_min_no_prod
        '
        Me.lblStop_time_min_no_prod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_time_min_no_prod.LocationFloat = New DevExpress.Utils.PointFloat(574.6319!, 0.0!)
        Me.lblStop_time_min_no_prod.Multiline = True
        Me.lblStop_time_min_no_prod.Name = "lblStop_time_min_no_prod"
        Me.lblStop_time_min_no_prod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_time_min_no_prod.SizeF = New System.Drawing.SizeF(112.9629!, 23.0!)
        Me.lblStop_time_min_no_prod.StylePriority.UseFont = False
        Me.lblStop_time_min_no_prod.StylePriority.UseTextAlignment = False
        Me.lblStop_time_min_no_prod.Text = "Tid(min)"
        Me.lblStop_time_min_no_prod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStop_group_no_prod
        '
        Me.lblStop_group_no_prod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_group_no_prod.LocationFloat = New DevExpress.Utils.PointFloat(250.7064!, 0.0!)
        Me.lblStop_group_no_prod.Multiline = True
        Me.lblStop_group_no_prod.Name = "lblStop_group_no_prod"
        Me.lblStop_group_no_prod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_group_no_prod.SizeF = New System.Drawing.SizeF(253.7431!, 23.0!)
        Me.lblStop_group_no_prod.StylePriority.UseFont = False
        Me.lblStop_group_no_prod.StylePriority.UseTextAlignment = False
        Me.lblStop_group_no_prod.Text = "Stopptyp"
        Me.lblStop_group_no_prod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStop_reason_no_prod
        '
        Me.lblStop_reason_no_prod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_no_prod.LocationFloat = New DevExpress.Utils.PointFloat(0.0007947286!, 0.0!)
        Me.lblStop_reason_no_prod.Multiline = True
        Me.lblStop_reason_no_prod.Name = "lblStop_reason_no_prod"
        Me.lblStop_reason_no_prod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_reason_no_prod.SizeF = New System.Drawing.SizeF(250.7056!, 23.0!)
        Me.lblStop_reason_no_prod.StylePriority.UseFont = False
        Me.lblStop_reason_no_prod.StylePriority.UseTextAlignment = False
        Me.lblStop_reason_no_prod.Text = "Stopporsak"
        Me.lblStop_reason_no_prod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStopReasonNoProductionHeader, Me.XrLine18})
        Me.GroupHeader7.HeightF = 41.6667!
        Me.GroupHeader7.Level = 2
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'lblStopReasonNoProductionHeader
        '
        Me.lblStopReasonNoProductionHeader.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopReasonNoProductionHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblStopReasonNoProductionHeader.Multiline = True
        Me.lblStopReasonNoProductionHeader.Name = "lblStopReasonNoProductionHeader"
        Me.lblStopReasonNoProductionHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStopReasonNoProductionHeader.SizeF = New System.Drawing.SizeF(766.9998!, 29.58333!)
        Me.lblStopReasonNoProductionHeader.StylePriority.UseFont = False
        Me.lblStopReasonNoProductionHeader.StylePriority.UseTextAlignment = False
        Me.lblStopReasonNoProductionHeader.Text = "stopporsaker, ej produktionstiod"
        Me.lblStopReasonNoProductionHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine18
        '
        Me.XrLine18.LineWidth = 2
        Me.XrLine18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 39.58337!)
        Me.XrLine18.Name = "XrLine18"
        Me.XrLine18.SizeF = New System.Drawing.SizeF(767.0009!, 2.083334!)
        '
        'lblOverview_planned_runtime
        '
        Me.lblOverview_planned_runtime.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblOverview_planned_runtime.LocationFloat = New DevExpress.Utils.PointFloat(386.1672!, 45.99997!)
        Me.lblOverview_planned_runtime.Multiline = True
        Me.lblOverview_planned_runtime.Name = "lblOverview_planned_runtime"
        Me.lblOverview_planned_runtime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOverview_planned_runtime.SizeF = New System.Drawing.SizeF(241.8921!, 20.89559!)
        Me.lblOverview_planned_runtime.StylePriority.UseFont = False
        Me.lblOverview_planned_runtime.StylePriority.UseTextAlignment = False
        Me.lblOverview_planned_runtime.Text = "plannerad körid"
        Me.lblOverview_planned_runtime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel45
        '
        Me.XrLabel45.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(isnull([planned_total_time]) , 0, [planned_total_time]/3600)")})
        Me.XrLabel45.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(628.0594!, 45.99997!)
        Me.XrLabel45.Multiline = True
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(136.232!, 20.89559!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        XrSummary40.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel45.Summary = XrSummary40
        Me.XrLabel45.Text = "XrLabel5"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel45.TextFormatString = "{0:0.00}"
        '
        'fensavo_report_production_report_work_order
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.ghSelection, Me.PageHeader, Me.ghWorkOrder, Me.ghOverview, Me.ghProduced_quantity, Me.GroupHeader1, Me.ghMan_data, Me.DetailReport, Me.DetailReport1})
        Me.DataMember = "object_card_history"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
