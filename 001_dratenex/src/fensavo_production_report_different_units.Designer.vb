<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_production_report_different_units
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim xrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_production_report_different_units))
        Dim xrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblSuppress_negative_values = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblRuntime = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblScrap_plus_good_qty = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblScrap_qty_scrap_reason = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblApproved = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblScrap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProd_amount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrMachine_id = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrRun_hours = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRuntime_without_order = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrStop_hours = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrProd_amount_gross_std_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrProd_amount_gross_alt_unit_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrScrap_std_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrScrap_alt_unit_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellScrap_percent = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrApproved_amount_std_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrApproved_amount_alt_unit_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrScrap_qty_scrap_reason_std_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrScrap_qty_scrap_reason_alt_unit_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrGood_plus_scrap_reason_std_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrGood_plus_scrap_reason_alt_unit_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblGood_percent_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrSummaryCell = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSum_calculated_sccrap_percent = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cfScrap_percentage = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfSum_scrap_percentage = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfGood_percent = New DevExpress.XtraReports.UI.CalculatedField()
        Me.cfSum_good_percentage = New DevExpress.XtraReports.UI.CalculatedField()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblGood_percent_data = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCalculated_sccrap_percent = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.lblTitle, Me.lblCompany, Me.XrLine1, Me.lblCreated_date})
        Me.TopMargin.HeightF = 130.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(714.2084!, 47.99998!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.20833!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1109.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Production report different units"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCompany
        '
        Me.lblCompany.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.9919!, 104.75!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(1099.0!, 23.0!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 127.75!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083328!)
        '
        'lblCreated_date
        '
        Me.lblCreated_date.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(795.8752!, 30.20833!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(313.1248!, 17.79165!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 31.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSuppress_negative_values, Me.lblShift, Me.lblDate, Me.lblDepartment, Me.lblZone, Me.XrLine2, Me.lblMachine, Me.lblCategory})
        Me.ReportHeader.HeightF = 78.08333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblSuppress_negative_values
        '
        Me.lblSuppress_negative_values.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblSuppress_negative_values.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblSuppress_negative_values.LocationFloat = New DevExpress.Utils.PointFloat(727.3194!, 50.99999!)
        Me.lblSuppress_negative_values.Name = "lblSuppress_negative_values"
        Me.lblSuppress_negative_values.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSuppress_negative_values.SizeF = New System.Drawing.SizeF(358.6623!, 25.0!)
        Me.lblSuppress_negative_values.StylePriority.UseFont = False
        Me.lblSuppress_negative_values.StylePriority.UseTextAlignment = False
        Me.lblSuppress_negative_values.Text = "Dämpa negativa värden: "
        Me.lblSuppress_negative_values.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblShift
        '
        Me.lblShift.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(727.3195!, 25.99999!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(358.6571!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "skift: 1 - 1"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 0.9999911!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(1099.0!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDepartment
        '
        Me.lblDepartment.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 25.99999!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(358.6571!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 50.99999!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(358.6571!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblMachine
        '
        Me.lblMachine.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblMachine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine.LocationFloat = New DevExpress.Utils.PointFloat(368.6571!, 50.99999!)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine.SizeF = New System.Drawing.SizeF(358.6623!, 25.0!)
        Me.lblMachine.StylePriority.UseFont = False
        Me.lblMachine.StylePriority.UseTextAlignment = False
        Me.lblMachine.Text = "Maskin: 100 - B200"
        Me.lblMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(368.6624!, 25.99999!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(358.6571!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRuntime, Me.lblScrap_plus_good_qty, Me.lblScrap_qty_scrap_reason, Me.lblApproved, Me.lblScrap, Me.lblProd_amount, Me.XrTable1})
        Me.PageHeader.HeightF = 48.00002!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblRuntime
        '
        Me.lblRuntime.BackColor = System.Drawing.Color.Snow
        Me.lblRuntime.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRuntime.BorderWidth = 1.0!
        Me.lblRuntime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRuntime.LocationFloat = New DevExpress.Utils.PointFloat(71.37027!, 0.0!)
        Me.lblRuntime.Name = "lblRuntime"
        Me.lblRuntime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRuntime.SizeF = New System.Drawing.SizeF(138.9783!, 23.0!)
        Me.lblRuntime.StylePriority.UseBackColor = False
        Me.lblRuntime.StylePriority.UseBorders = False
        Me.lblRuntime.StylePriority.UseBorderWidth = False
        Me.lblRuntime.StylePriority.UseFont = False
        Me.lblRuntime.StylePriority.UseTextAlignment = False
        Me.lblRuntime.Text = "runtime"
        Me.lblRuntime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblScrap_plus_good_qty
        '
        Me.lblScrap_plus_good_qty.BackColor = System.Drawing.Color.DarkGray
        Me.lblScrap_plus_good_qty.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblScrap_plus_good_qty.BorderWidth = 1.0!
        Me.lblScrap_plus_good_qty.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_plus_good_qty.LocationFloat = New DevExpress.Utils.PointFloat(959.9677!, 0.0!)
        Me.lblScrap_plus_good_qty.Name = "lblScrap_plus_good_qty"
        Me.lblScrap_plus_good_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrap_plus_good_qty.SizeF = New System.Drawing.SizeF(149.0322!, 23.0!)
        Me.lblScrap_plus_good_qty.StylePriority.UseBackColor = False
        Me.lblScrap_plus_good_qty.StylePriority.UseBorderColor = False
        Me.lblScrap_plus_good_qty.StylePriority.UseBorders = False
        Me.lblScrap_plus_good_qty.StylePriority.UseBorderWidth = False
        Me.lblScrap_plus_good_qty.StylePriority.UseFont = False
        Me.lblScrap_plus_good_qty.StylePriority.UseTextAlignment = False
        Me.lblScrap_plus_good_qty.Text = "Good plus scrap reason"
        Me.lblScrap_plus_good_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblScrap_qty_scrap_reason
        '
        Me.lblScrap_qty_scrap_reason.BackColor = System.Drawing.Color.Silver
        Me.lblScrap_qty_scrap_reason.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblScrap_qty_scrap_reason.BorderWidth = 1.0!
        Me.lblScrap_qty_scrap_reason.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_qty_scrap_reason.LocationFloat = New DevExpress.Utils.PointFloat(810.9435!, 0.0!)
        Me.lblScrap_qty_scrap_reason.Name = "lblScrap_qty_scrap_reason"
        Me.lblScrap_qty_scrap_reason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrap_qty_scrap_reason.SizeF = New System.Drawing.SizeF(149.0242!, 23.0!)
        Me.lblScrap_qty_scrap_reason.StylePriority.UseBackColor = False
        Me.lblScrap_qty_scrap_reason.StylePriority.UseBorderColor = False
        Me.lblScrap_qty_scrap_reason.StylePriority.UseBorders = False
        Me.lblScrap_qty_scrap_reason.StylePriority.UseBorderWidth = False
        Me.lblScrap_qty_scrap_reason.StylePriority.UseFont = False
        Me.lblScrap_qty_scrap_reason.StylePriority.UseTextAlignment = False
        Me.lblScrap_qty_scrap_reason.Text = "Scrap on scrap reason"
        Me.lblScrap_qty_scrap_reason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblApproved
        '
        Me.lblApproved.BackColor = System.Drawing.Color.LightGray
        Me.lblApproved.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblApproved.BorderWidth = 1.0!
        Me.lblApproved.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApproved.LocationFloat = New DevExpress.Utils.PointFloat(661.9194!, 0.0!)
        Me.lblApproved.Name = "lblApproved"
        Me.lblApproved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblApproved.SizeF = New System.Drawing.SizeF(149.0241!, 23.0!)
        Me.lblApproved.StylePriority.UseBackColor = False
        Me.lblApproved.StylePriority.UseBorderColor = False
        Me.lblApproved.StylePriority.UseBorders = False
        Me.lblApproved.StylePriority.UseBorderWidth = False
        Me.lblApproved.StylePriority.UseFont = False
        Me.lblApproved.StylePriority.UseTextAlignment = False
        Me.lblApproved.Text = "Produced Quantity"
        Me.lblApproved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblScrap
        '
        Me.lblScrap.BackColor = System.Drawing.Color.Gainsboro
        Me.lblScrap.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblScrap.BorderWidth = 1.0!
        Me.lblScrap.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap.LocationFloat = New DevExpress.Utils.PointFloat(438.3832!, 0.0!)
        Me.lblScrap.Name = "lblScrap"
        Me.lblScrap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrap.SizeF = New System.Drawing.SizeF(223.5363!, 23.0!)
        Me.lblScrap.StylePriority.UseBackColor = False
        Me.lblScrap.StylePriority.UseBorderColor = False
        Me.lblScrap.StylePriority.UseBorders = False
        Me.lblScrap.StylePriority.UseBorderWidth = False
        Me.lblScrap.StylePriority.UseFont = False
        Me.lblScrap.StylePriority.UseTextAlignment = False
        Me.lblScrap.Text = "Scrap"
        Me.lblScrap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblProd_amount
        '
        Me.lblProd_amount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProd_amount.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblProd_amount.BorderWidth = 1.0!
        Me.lblProd_amount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProd_amount.LocationFloat = New DevExpress.Utils.PointFloat(282.8468!, 3.178914E-05!)
        Me.lblProd_amount.Name = "lblProd_amount"
        Me.lblProd_amount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProd_amount.SizeF = New System.Drawing.SizeF(154.9345!, 23.0!)
        Me.lblProd_amount.StylePriority.UseBackColor = False
        Me.lblProd_amount.StylePriority.UseBorders = False
        Me.lblProd_amount.StylePriority.UseBorderWidth = False
        Me.lblProd_amount.StylePriority.UseFont = False
        Me.lblProd_amount.StylePriority.UseTextAlignment = False
        Me.lblProd_amount.Text = "Good Quantity"
        Me.lblProd_amount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.BorderWidth = 2.0!
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1108.992!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseBorderWidth = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrMachine_id, Me.XrRun_hours, Me.cellRuntime_without_order, Me.XrStop_hours, Me.XrProd_amount_gross_std_unit, Me.XrProd_amount_gross_alt_unit_2, Me.XrScrap_std_unit, Me.XrScrap_alt_unit_2, Me.cellScrap_percent, Me.XrApproved_amount_std_unit, Me.XrApproved_amount_alt_unit_2, Me.XrScrap_qty_scrap_reason_std_unit, Me.XrScrap_qty_scrap_reason_alt_unit_2, Me.XrGood_plus_scrap_reason_std_unit, Me.XrGood_plus_scrap_reason_alt_unit_2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrMachine_id
        '
        Me.XrMachine_id.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrMachine_id.Name = "XrMachine_id"
        Me.XrMachine_id.StylePriority.UseBorders = False
        Me.XrMachine_id.Text = "Machine ID"
        Me.XrMachine_id.Weight = 0.63946888258651R
        '
        'XrRun_hours
        '
        Me.XrRun_hours.BackColor = System.Drawing.Color.Snow
        Me.XrRun_hours.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrRun_hours.Name = "XrRun_hours"
        Me.XrRun_hours.StylePriority.UseBackColor = False
        Me.XrRun_hours.StylePriority.UseBorders = False
        Me.XrRun_hours.Text = "Run hours"
        Me.XrRun_hours.Weight = 0.6050844081895607R
        '
        'cellRuntime_without_order
        '
        Me.cellRuntime_without_order.BackColor = System.Drawing.Color.Snow
        Me.cellRuntime_without_order.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellRuntime_without_order.Multiline = True
        Me.cellRuntime_without_order.Name = "cellRuntime_without_order"
        Me.cellRuntime_without_order.StylePriority.UseBackColor = False
        Me.cellRuntime_without_order.StylePriority.UseBorders = False
        Me.cellRuntime_without_order.Text = "cellRuntime_without_order"
        Me.cellRuntime_without_order.Weight = 0.6271914498363637R
        '
        'XrStop_hours
        '
        Me.XrStop_hours.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrStop_hours.Name = "XrStop_hours"
        Me.XrStop_hours.StylePriority.UseBorders = False
        Me.XrStop_hours.Text = "Stop hours"
        Me.XrStop_hours.Weight = 0.6451111995930587R
        '
        'XrProd_amount_gross_std_unit
        '
        Me.XrProd_amount_gross_std_unit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XrProd_amount_gross_std_unit.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrProd_amount_gross_std_unit.Name = "XrProd_amount_gross_std_unit"
        Me.XrProd_amount_gross_std_unit.StylePriority.UseBackColor = False
        Me.XrProd_amount_gross_std_unit.StylePriority.UseBorders = False
        Me.XrProd_amount_gross_std_unit.Text = "Standard unit"
        Me.XrProd_amount_gross_std_unit.Weight = 0.7209775265074233R
        '
        'XrProd_amount_gross_alt_unit_2
        '
        Me.XrProd_amount_gross_alt_unit_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XrProd_amount_gross_alt_unit_2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrProd_amount_gross_alt_unit_2.Name = "XrProd_amount_gross_alt_unit_2"
        Me.XrProd_amount_gross_alt_unit_2.StylePriority.UseBackColor = False
        Me.XrProd_amount_gross_alt_unit_2.StylePriority.UseBorders = False
        Me.XrProd_amount_gross_alt_unit_2.Text = "Alternative unit 2"
        Me.XrProd_amount_gross_alt_unit_2.Weight = 0.6630309512711975R
        '
        'XrScrap_std_unit
        '
        Me.XrScrap_std_unit.BackColor = System.Drawing.Color.Gainsboro
        Me.XrScrap_std_unit.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrScrap_std_unit.Name = "XrScrap_std_unit"
        Me.XrScrap_std_unit.StylePriority.UseBackColor = False
        Me.XrScrap_std_unit.StylePriority.UseBorderColor = False
        Me.XrScrap_std_unit.StylePriority.UseBorders = False
        Me.XrScrap_std_unit.StylePriority.UseTextAlignment = False
        Me.XrScrap_std_unit.Text = "Standard unit"
        Me.XrScrap_std_unit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrScrap_std_unit.Weight = 0.6630309683924985R
        '
        'XrScrap_alt_unit_2
        '
        Me.XrScrap_alt_unit_2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrScrap_alt_unit_2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrScrap_alt_unit_2.Name = "XrScrap_alt_unit_2"
        Me.XrScrap_alt_unit_2.StylePriority.UseBackColor = False
        Me.XrScrap_alt_unit_2.StylePriority.UseBorderColor = False
        Me.XrScrap_alt_unit_2.StylePriority.UseBorders = False
        Me.XrScrap_alt_unit_2.Text = "Alternative unit 2"
        Me.XrScrap_alt_unit_2.Weight = 0.6630309626028328R
        '
        'cellScrap_percent
        '
        Me.cellScrap_percent.BackColor = System.Drawing.Color.Gainsboro
        Me.cellScrap_percent.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellScrap_percent.Name = "cellScrap_percent"
        Me.cellScrap_percent.StylePriority.UseBackColor = False
        Me.cellScrap_percent.StylePriority.UseBorders = False
        Me.cellScrap_percent.Text = "Scrap %"
        Me.cellScrap_percent.Weight = 0.6630309535088643R
        '
        'XrApproved_amount_std_unit
        '
        Me.XrApproved_amount_std_unit.BackColor = System.Drawing.Color.LightGray
        Me.XrApproved_amount_std_unit.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrApproved_amount_std_unit.Name = "XrApproved_amount_std_unit"
        Me.XrApproved_amount_std_unit.StylePriority.UseBackColor = False
        Me.XrApproved_amount_std_unit.StylePriority.UseBorderColor = False
        Me.XrApproved_amount_std_unit.StylePriority.UseBorders = False
        Me.XrApproved_amount_std_unit.Text = "Standard unit"
        Me.XrApproved_amount_std_unit.Weight = 0.6630309535088643R
        '
        'XrApproved_amount_alt_unit_2
        '
        Me.XrApproved_amount_alt_unit_2.BackColor = System.Drawing.Color.LightGray
        Me.XrApproved_amount_alt_unit_2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrApproved_amount_alt_unit_2.Name = "XrApproved_amount_alt_unit_2"
        Me.XrApproved_amount_alt_unit_2.StylePriority.UseBackColor = False
        Me.XrApproved_amount_alt_unit_2.StylePriority.UseBorderColor = False
        Me.XrApproved_amount_alt_unit_2.StylePriority.UseBorders = False
        Me.XrApproved_amount_alt_unit_2.Text = "Alternative unit 2"
        Me.XrApproved_amount_alt_unit_2.Weight = 0.6630309652442286R
        '
        'XrScrap_qty_scrap_reason_std_unit
        '
        Me.XrScrap_qty_scrap_reason_std_unit.BackColor = System.Drawing.Color.Silver
        Me.XrScrap_qty_scrap_reason_std_unit.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrScrap_qty_scrap_reason_std_unit.Name = "XrScrap_qty_scrap_reason_std_unit"
        Me.XrScrap_qty_scrap_reason_std_unit.StylePriority.UseBackColor = False
        Me.XrScrap_qty_scrap_reason_std_unit.StylePriority.UseBorders = False
        Me.XrScrap_qty_scrap_reason_std_unit.Text = "Standard unit"
        Me.XrScrap_qty_scrap_reason_std_unit.Weight = 0.6630309652442283R
        '
        'XrScrap_qty_scrap_reason_alt_unit_2
        '
        Me.XrScrap_qty_scrap_reason_alt_unit_2.BackColor = System.Drawing.Color.Silver
        Me.XrScrap_qty_scrap_reason_alt_unit_2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrScrap_qty_scrap_reason_alt_unit_2.Name = "XrScrap_qty_scrap_reason_alt_unit_2"
        Me.XrScrap_qty_scrap_reason_alt_unit_2.StylePriority.UseBackColor = False
        Me.XrScrap_qty_scrap_reason_alt_unit_2.StylePriority.UseBorders = False
        Me.XrScrap_qty_scrap_reason_alt_unit_2.Text = "Alternative unit 2"
        Me.XrScrap_qty_scrap_reason_alt_unit_2.Weight = 0.663030946032297R
        '
        'XrGood_plus_scrap_reason_std_unit
        '
        Me.XrGood_plus_scrap_reason_std_unit.BackColor = System.Drawing.Color.DarkGray
        Me.XrGood_plus_scrap_reason_std_unit.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrGood_plus_scrap_reason_std_unit.Name = "XrGood_plus_scrap_reason_std_unit"
        Me.XrGood_plus_scrap_reason_std_unit.StylePriority.UseBackColor = False
        Me.XrGood_plus_scrap_reason_std_unit.StylePriority.UseBorders = False
        Me.XrGood_plus_scrap_reason_std_unit.Text = "Standard unit"
        Me.XrGood_plus_scrap_reason_std_unit.Weight = 0.6630309971057232R
        '
        'XrGood_plus_scrap_reason_alt_unit_2
        '
        Me.XrGood_plus_scrap_reason_alt_unit_2.BackColor = System.Drawing.Color.DarkGray
        Me.XrGood_plus_scrap_reason_alt_unit_2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrGood_plus_scrap_reason_alt_unit_2.Name = "XrGood_plus_scrap_reason_alt_unit_2"
        Me.XrGood_plus_scrap_reason_alt_unit_2.StylePriority.UseBackColor = False
        Me.XrGood_plus_scrap_reason_alt_unit_2.StylePriority.UseBorders = False
        Me.XrGood_plus_scrap_reason_alt_unit_2.Text = "Alternative unit 2"
        Me.XrGood_plus_scrap_reason_alt_unit_2.Weight = 0.6630307485074594R
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGood_percent_sum, Me.XrLine3, Me.XrTable3})
        Me.ReportFooter.HeightF = 103.125!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblGood_percent_sum
        '
        Me.lblGood_percent_sum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(sumSum([gross_alt_unit_2]) <> 0, sumSum([scrap_plus_gross_alt_unit_2])/sumSum([g" & _
                "ross_alt_unit_2]), 0)")})
        Me.lblGood_percent_sum.LocationFloat = New DevExpress.Utils.PointFloat(1106.992!, 11.54168!)
        Me.lblGood_percent_sum.Multiline = True
        Me.lblGood_percent_sum.Name = "lblGood_percent_sum"
        Me.lblGood_percent_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGood_percent_sum.SizeF = New System.Drawing.SizeF(2.0!, 25.0!)
        xrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblGood_percent_sum.Summary = xrSummary1
        Me.lblGood_percent_sum.Text = "lblGood_percent_data"
        Me.lblGood_percent_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblGood_percent_sum.TextFormatString = "{0:0.0%}"
        Me.lblGood_percent_sum.Visible = False
        '
        'XrLine3
        '
        Me.XrLine3.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 11.54167!)
        '
        'XrTable3
        '
        Me.XrTable3.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrTable3.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 11.54171!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.OddStyleName = "XrControlStyle1"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1106.992!, 25.0!)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrSummaryCell, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell27, Me.XrTableCell16, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell21, Me.cellSum_calculated_sccrap_percent, Me.XrTableCell22, Me.XrTableCell24, Me.XrTableCell17, Me.XrTableCell20, Me.XrTableCell25, Me.XrTableCell23})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrSummaryCell
        '
        Me.XrSummaryCell.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrSummaryCell.Name = "XrSummaryCell"
        Me.XrSummaryCell.StylePriority.UseFont = False
        Me.XrSummaryCell.StylePriority.UseTextAlignment = False
        Me.XrSummaryCell.Text = "Summary:"
        Me.XrSummaryCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrSummaryCell.Weight = 0.680671595897308R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([report_data_machine_hours_view.run_time_hours])")})
        Me.XrTableCell14.Name = "XrTableCell14"
        xrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell14.Summary = xrSummary2
        Me.XrTableCell14.TextFormatString = "{0:n1}"
        Me.XrTableCell14.Weight = 0.6440717555244547R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours_no_order])")})
        Me.XrTableCell15.Name = "XrTableCell15"
        xrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell15.Summary = xrSummary3
        Me.XrTableCell15.TextFormatString = "{0:n1}"
        Me.XrTableCell15.Weight = 0.6640187054320862R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([stop_time_hours])")})
        Me.XrTableCell27.Multiline = True
        Me.XrTableCell27.Name = "XrTableCell27"
        xrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell27.Summary = xrSummary4
        Me.XrTableCell27.Text = "XrTableCell27"
        Me.XrTableCell27.TextFormatString = "{0:n1}"
        Me.XrTableCell27.Weight = 0.6902619486825602R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([good_qty]) < 0, 0, sumSum([good_qty])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([good_qty]))")})
        Me.XrTableCell16.Name = "XrTableCell16"
        xrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell16.Summary = xrSummary5
        Me.XrTableCell16.TextFormatString = "{0:n0}"
        Me.XrTableCell16.Weight = 0.7674325430204352R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([good_qty_alt_unit_2]) < 0, 0,sumSum([good_qty_alt_unit_2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([good_qty_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell18.Name = "XrTableCell18"
        xrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell18.Summary = xrSummary6
        Me.XrTableCell18.TextFormatString = "{0:n0}"
        Me.XrTableCell18.Weight = 0.7057516900806701R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty]) < 0, 0,sumSum([scrap_qty])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell19.Name = "XrTableCell19"
        xrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell19.Summary = xrSummary7
        Me.XrTableCell19.TextFormatString = "{0:n0}"
        Me.XrTableCell19.Weight = 0.7057512467795519R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty_alt_unit_2]) < 0, 0, sumSum([scrap_qty_alt_unit_2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell21.Name = "XrTableCell21"
        xrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell21.Summary = xrSummary8
        Me.XrTableCell21.TextFormatString = "{0:n0}"
        Me.XrTableCell21.Weight = 0.7057519978997127R
        '
        'cellSum_calculated_sccrap_percent
        '
        Me.cellSum_calculated_sccrap_percent.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellSum_calculated_sccrap_percent.ExpressionBindings"))})
        Me.cellSum_calculated_sccrap_percent.Name = "cellSum_calculated_sccrap_percent"
        xrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_calculated_sccrap_percent.Summary = xrSummary9
        Me.cellSum_calculated_sccrap_percent.TextFormatString = "{0:0.0%}"
        Me.cellSum_calculated_sccrap_percent.Weight = 0.7057516494414382R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([gross_std_unit]) < 0, 0, sumSum([gross_std_unit])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([gross_std_unit]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell22.Name = "XrTableCell22"
        xrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell22.Summary = xrSummary10
        Me.XrTableCell22.TextFormatString = "{0:n0}"
        Me.XrTableCell22.Weight = 0.7057522275446054R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([gross_alt_unit_2]) < 0, 0, sumSum([gross_alt_unit_2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([gross_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell24.Name = "XrTableCell24"
        xrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell24.Summary = xrSummary11
        Me.XrTableCell24.TextFormatString = "{0:n0}"
        Me.XrTableCell24.Weight = 0.7057520862290343R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty_scrap_reason]) < 0, 0, sumSum([scrap_qty_scrap_reason])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty_scrap_reason]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell17.Name = "XrTableCell17"
        xrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell17.Summary = xrSummary12
        Me.XrTableCell17.TextFormatString = "{0:n0}"
        Me.XrTableCell17.Weight = 0.7057512948313758R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty_alt_unit_2_scrap_reason]) < 0, 0, sumSum([scrap_qty_alt_unit_" & _
                    "2_scrap_reason])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty_alt_unit_2_scrap_reason]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell20.Name = "XrTableCell20"
        xrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell20.Summary = xrSummary13
        Me.XrTableCell20.TextFormatString = "{0:n0}"
        Me.XrTableCell20.Weight = 0.7057519145223458R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_plus_gross_std_unit]) < 0, 0, sumSum([scrap_plus_gross_std_unit])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_plus_gross_std_unit]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell25.Name = "XrTableCell25"
        xrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell25.Summary = xrSummary14
        Me.XrTableCell25.TextFormatString = "{0:n0}"
        Me.XrTableCell25.Weight = 0.7057524203626171R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_plus_gross_alt_unit_2]) < 0, 0, sumSum([scrap_plus_gross_alt_unit_" & _
                    "2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_plus_gross_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell23.Name = "XrTableCell23"
        xrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell23.Summary = xrSummary15
        Me.XrTableCell23.TextFormatString = "{0:n0}"
        Me.XrTableCell23.Weight = 0.7058282241404105R
        '
        'cfScrap_percentage
        '
        Me.cfScrap_percentage.DataMember = "report_data_machine_hours_view"
        Me.cfScrap_percentage.Expression = "iif([good_qty]+[scrap_qty] <> 0, [scrap_qty]/([good_qty]+[scrap_qty]), 0)"
        Me.cfScrap_percentage.Name = "cfScrap_percentage"
        '
        'cfSum_scrap_percentage
        '
        Me.cfSum_scrap_percentage.DataMember = "report_data_machine_hours_view"
        Me.cfSum_scrap_percentage.Expression = "iif(sum([good_qty]+[scrap_qty]) <> 0, sum([scrap_qty])/sum([good_qty]+[scrap_qty]" & _
            "), 0)"
        Me.cfSum_scrap_percentage.Name = "cfSum_scrap_percentage"
        '
        'cfGood_percent
        '
        Me.cfGood_percent.DataMember = "report_data_machine_hours_view"
        Me.cfGood_percent.Expression = "iif([gross_alt_unit_2] <> 0, [scrap_plus_gross_alt_unit_2]/[gross_alt_unit_2], 0" & _
            ")"
        Me.cfGood_percent.Name = "cfGood_percent"
        '
        'cfSum_good_percentage
        '
        Me.cfSum_good_percentage.DataMember = "report_data_machine_hours_view"
        Me.cfSum_good_percentage.Expression = "iif(Sum([gross_alt_unit_2]) <> 0, Sum([scrap_plus_gross_alt_unit_2])/Sum([gross_a" & _
            "lt_unit_2]), 0)"
        Me.cfSum_good_percentage.Name = "cfSum_good_percentage"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGood_percent_data, Me.XrTable2})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblGood_percent_data
        '
        Me.lblGood_percent_data.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif(sumSum([gross_alt_unit_2]) <> 0, sumSum([scrap_plus_gross_alt_unit_2])/sumSu" & _
                    "m([gross_alt_unit_2]), 0)")})
        Me.lblGood_percent_data.LocationFloat = New DevExpress.Utils.PointFloat(1106.992!, 0.0!)
        Me.lblGood_percent_data.Multiline = True
        Me.lblGood_percent_data.Name = "lblGood_percent_data"
        Me.lblGood_percent_data.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGood_percent_data.SizeF = New System.Drawing.SizeF(2.0!, 25.0!)
        xrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGood_percent_data.Summary = xrSummary16
        Me.lblGood_percent_data.Text = "lblGood_percent_data"
        Me.lblGood_percent_data.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblGood_percent_data.TextFormatString = "{0:0.0%}"
        Me.lblGood_percent_data.Visible = False
        '
        'XrTable2
        '
        Me.XrTable2.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrTable2.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.OddStyleName = "XrControlStyle1"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1106.992!, 25.0!)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell26, Me.XrTableCell5, Me.XrTableCell2, Me.XrTableCell7, Me.XrTableCell11, Me.cellCalculated_sccrap_percent, Me.XrTableCell9, Me.XrTableCell12, Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell8, Me.XrTableCell6})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Machine ID"
        Me.XrTableCell1.Weight = 0.6758188611765099R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours])")})
        Me.XrTableCell3.Name = "XrTableCell3"
        xrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell3.Summary = xrSummary17
        Me.XrTableCell3.Text = "Run hours"
        Me.XrTableCell3.TextFormatString = "{0:n1}"
        Me.XrTableCell3.Weight = 0.6603352552351509R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours_no_order])")})
        Me.XrTableCell4.Name = "XrTableCell4"
        xrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell4.Summary = xrSummary18
        Me.XrTableCell4.Text = "Stop hours"
        Me.XrTableCell4.TextFormatString = "{0:n1}"
        Me.XrTableCell4.Weight = 0.6772208810892575R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([report_data_machine_hours_view.stop_time_hours])")})
        Me.XrTableCell26.Multiline = True
        Me.XrTableCell26.Name = "XrTableCell26"
        xrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell26.Summary = xrSummary19
        Me.XrTableCell26.Text = "XrTableCell26"
        Me.XrTableCell26.TextFormatString = "{0:n1}"
        Me.XrTableCell26.Weight = 0.6939253638168492R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([good_qty]) < 0, 0, sumSum([good_qty])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([good_qty]))")})
        Me.XrTableCell5.Name = "XrTableCell5"
        xrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell5.Summary = xrSummary20
        Me.XrTableCell5.Text = "0"
        Me.XrTableCell5.TextFormatString = "{0:n0}"
        Me.XrTableCell5.Weight = 0.7755321789980529R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([good_qty_alt_unit_2]) < 0, 0,sumSum([good_qty_alt_unit_2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([good_qty_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell2.Name = "XrTableCell2"
        xrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell2.Summary = xrSummary21
        Me.XrTableCell2.Text = "0"
        Me.XrTableCell2.TextFormatString = "{0:n0}"
        Me.XrTableCell2.Weight = 0.7132010190657496R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty]) < 0, 0,sumSum([scrap_qty])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell7.Name = "XrTableCell7"
        xrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell7.Summary = xrSummary22
        Me.XrTableCell7.Text = "Scrap Standard unit"
        Me.XrTableCell7.TextFormatString = "{0:n0}"
        Me.XrTableCell7.Weight = 0.7132001421890033R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty_alt_unit_2]) < 0, 0, sumSum([scrap_qty_alt_unit_2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell11.Name = "XrTableCell11"
        xrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell11.Summary = xrSummary23
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.TextFormatString = "{0:n0}"
        Me.XrTableCell11.Weight = 0.7132013170428317R
        '
        'cellCalculated_sccrap_percent
        '
        Me.cellCalculated_sccrap_percent.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellCalculated_sccrap_percent.ExpressionBindings"))})
        Me.cellCalculated_sccrap_percent.Name = "cellCalculated_sccrap_percent"
        xrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellCalculated_sccrap_percent.Summary = xrSummary24
        Me.cellCalculated_sccrap_percent.Text = "cellCalculated_sccrap_percent"
        Me.cellCalculated_sccrap_percent.TextFormatString = "{0:0.0%}"
        Me.cellCalculated_sccrap_percent.Weight = 0.7132002007164798R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([gross_std_unit]) < 0, 0, sumSum([gross_std_unit])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([gross_std_unit]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell9.Name = "XrTableCell9"
        xrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell9.Summary = xrSummary25
        Me.XrTableCell9.Text = "0"
        Me.XrTableCell9.TextFormatString = "{0:n0}"
        Me.XrTableCell9.Weight = 0.7132002052052755R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([gross_alt_unit_2]) < 0, 0, sumSum([gross_alt_unit_2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([gross_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell12.Name = "XrTableCell12"
        xrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell12.Summary = xrSummary26
        Me.XrTableCell12.Text = "0"
        Me.XrTableCell12.TextFormatString = "{0:n0}"
        Me.XrTableCell12.Weight = 0.7132019332770533R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty_scrap_reason]) < 0, 0, sumSum([scrap_qty_scrap_reason])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty_scrap_reason]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell10.Name = "XrTableCell10"
        xrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell10.Summary = xrSummary27
        Me.XrTableCell10.Text = "0"
        Me.XrTableCell10.TextFormatString = "{0:n0}"
        Me.XrTableCell10.Weight = 0.713200189769872R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_qty_alt_unit_2_scrap_reason]) < 0, 0, sumSum([scrap_qty_alt_unit_" & _
                    "2_scrap_reason])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_qty_alt_unit_2_scrap_reason]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell13.Name = "XrTableCell13"
        xrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell13.Summary = xrSummary28
        Me.XrTableCell13.Text = "0"
        Me.XrTableCell13.TextFormatString = "{0:n0}"
        Me.XrTableCell13.Weight = 0.7132001616147102R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_plus_gross_std_unit]) < 0, 0, sumSum([scrap_plus_gross_std_unit])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_plus_gross_std_unit]))" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell8.Name = "XrTableCell8"
        xrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell8.Summary = xrSummary29
        Me.XrTableCell8.Text = "0"
        Me.XrTableCell8.TextFormatString = "{0:n0}"
        Me.XrTableCell8.Weight = 0.7132028159821999R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([suppress_negative_values], " & Global.Microsoft.VisualBasic.ChrW(10) & "iif(sumSum([scrap_plus_gross_alt_unit_2]) < 0, 0, sumSum([scrap_plus_gross_alt_unit_" & _
                    "2])), " & Global.Microsoft.VisualBasic.ChrW(10) & "sumSum([scrap_plus_gross_alt_unit_2]))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.XrTableCell6.Name = "XrTableCell6"
        xrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell6.Summary = xrSummary30
        Me.XrTableCell6.Text = "0"
        Me.XrTableCell6.TextFormatString = "{0:n0}"
        Me.XrTableCell6.Weight = 0.6928867869944554R
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.XrPictureBox1.ImageUrl = "images\Fensavo_separerad.png"
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(9.9919!, 30.20832!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(38.0!, 38.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'fensavo_production_report_different_units
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.GroupHeader1})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.cfScrap_percentage, Me.cfSum_scrap_percentage, Me.cfGood_percent, Me.cfSum_good_percentage})
        Me.DataMember = "report_data_machine_hours_view"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 130, 31)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "20.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents lblApproved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblScrap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProd_amount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrMachine_id As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRun_hours As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrStop_hours As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrProd_amount_gross_std_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrScrap_std_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrApproved_amount_std_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrProd_amount_gross_alt_unit_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrScrap_alt_unit_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrApproved_amount_alt_unit_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrSummaryCell As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrScrap_qty_scrap_reason_std_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrScrap_qty_scrap_reason_alt_unit_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblScrap_qty_scrap_reason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblScrap_plus_good_qty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrGood_plus_scrap_reason_std_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrGood_plus_scrap_reason_alt_unit_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellScrap_percent As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cfScrap_percentage As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cellSum_calculated_sccrap_percent As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cfSum_scrap_percentage As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cfGood_percent As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cfSum_good_percentage As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents lblShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCalculated_sccrap_percent As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRuntime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRuntime_without_order As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSuppress_negative_values As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGood_percent_data As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGood_percent_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
End Class
