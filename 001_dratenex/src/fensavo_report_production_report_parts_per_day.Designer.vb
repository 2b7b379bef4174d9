<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_production_report_parts_per_day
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_production_report_parts_per_day))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblShift = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachineSelection = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDateSelection = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellScrap_reason1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellScrap_reason2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellScrap_reason3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellScrap_reason4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblScrap_reasons = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMachine = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPart = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPart_info2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPart_info3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGoodQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRun_time = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellProd_qty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellProd_qty_alt_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblTotalSumAltUnit = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghData = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblMachineSumAltUnit = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghMachineSort = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.gfSummation = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.ghDateSort = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotalSumAltUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblMachineSumAltUnit, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrPageInfo1, Me.lblCompany, Me.lblCreated_date, Me.XrLine1, Me.lblTitle_extra, Me.XrPictureBox1})
        Me.ReportHeader.HeightF = 99.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.00009536743!, 37.99998!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1109.0!, 36.54168!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Produktionsrapport artiklar per dag"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(706.6501!, 74.54163!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(402.35!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(0.0001033147!, 74.54166!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(706.65!, 23.0!)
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
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(476.3799!, 17.79164!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54166!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(372.2083!, 17.79164!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(736.7917!, 20.20834!)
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
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.lblShift, Me.lblMachineSelection, Me.lblZone, Me.lblCategory, Me.lblDepartment, Me.lblDateSelection})
        Me.GroupHeader1.HeightF = 77.08331!
        Me.GroupHeader1.Level = 4
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.00009536743!, 74.99997!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblShift
        '
        Me.lblShift.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblShift.LocationFloat = New DevExpress.Utils.PointFloat(757.0001!, 25.0!)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblShift.SizeF = New System.Drawing.SizeF(341.9999!, 25.0!)
        Me.lblShift.StylePriority.UseFont = False
        Me.lblShift.StylePriority.UseTextAlignment = False
        Me.lblShift.Text = "Shift: ? - ?"
        Me.lblShift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachineSelection
        '
        Me.lblMachineSelection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachineSelection.LocationFloat = New DevExpress.Utils.PointFloat(390.1481!, 49.99997!)
        Me.lblMachineSelection.Name = "lblMachineSelection"
        Me.lblMachineSelection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachineSelection.SizeF = New System.Drawing.SizeF(366.8519!, 25.0!)
        Me.lblMachineSelection.StylePriority.UseFont = False
        Me.lblMachineSelection.StylePriority.UseTextAlignment = False
        Me.lblMachineSelection.Text = "Maskin: 100 - B200"
        Me.lblMachineSelection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(11.49996!, 50.0!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(390.1481!, 25.0!)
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
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(11.49996!, 25.0!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDateSelection
        '
        Me.lblDateSelection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDateSelection.LocationFloat = New DevExpress.Utils.PointFloat(11.49996!, 0.0!)
        Me.lblDateSelection.Name = "lblDateSelection"
        Me.lblDateSelection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateSelection.SizeF = New System.Drawing.SizeF(745.4999!, 25.0!)
        Me.lblDateSelection.StylePriority.UseFont = False
        Me.lblDateSelection.StylePriority.UseTextAlignment = False
        Me.lblDateSelection.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDateSelection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ghHeaders
        '
        Me.ghHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.lblScrap_reasons, Me.XrTable2, Me.XrLine3})
        Me.ghHeaders.HeightF = 49.99999!
        Me.ghHeaders.KeepTogether = True
        Me.ghHeaders.Level = 2
        Me.ghHeaders.Name = "ghHeaders"
        Me.ghHeaders.RepeatEveryPage = True
        '
        'XrTable4
        '
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(806.9747!, 23.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(302.0255!, 25.0!)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellScrap_reason1, Me.cellScrap_reason2, Me.cellScrap_reason3, Me.cellScrap_reason4})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 11.5R
        '
        'cellScrap_reason1
        '
        Me.cellScrap_reason1.BackColor = System.Drawing.Color.Gainsboro
        Me.cellScrap_reason1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellScrap_reason1.Multiline = True
        Me.cellScrap_reason1.Name = "cellScrap_reason1"
        Me.cellScrap_reason1.StylePriority.UseBackColor = False
        Me.cellScrap_reason1.StylePriority.UseFont = False
        Me.cellScrap_reason1.StylePriority.UseTextAlignment = False
        Me.cellScrap_reason1.Text = "cellScrap_reason1"
        Me.cellScrap_reason1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellScrap_reason1.Weight = 0.21712709547265685R
        '
        'cellScrap_reason2
        '
        Me.cellScrap_reason2.BackColor = System.Drawing.Color.Gainsboro
        Me.cellScrap_reason2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellScrap_reason2.Multiline = True
        Me.cellScrap_reason2.Name = "cellScrap_reason2"
        Me.cellScrap_reason2.StylePriority.UseBackColor = False
        Me.cellScrap_reason2.StylePriority.UseFont = False
        Me.cellScrap_reason2.StylePriority.UseTextAlignment = False
        Me.cellScrap_reason2.Text = "cellScrap_reason2"
        Me.cellScrap_reason2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellScrap_reason2.Weight = 0.21712709547265696R
        '
        'cellScrap_reason3
        '
        Me.cellScrap_reason3.BackColor = System.Drawing.Color.Gainsboro
        Me.cellScrap_reason3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellScrap_reason3.Multiline = True
        Me.cellScrap_reason3.Name = "cellScrap_reason3"
        Me.cellScrap_reason3.StylePriority.UseBackColor = False
        Me.cellScrap_reason3.StylePriority.UseFont = False
        Me.cellScrap_reason3.StylePriority.UseTextAlignment = False
        Me.cellScrap_reason3.Text = "cellScrap_reason3"
        Me.cellScrap_reason3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellScrap_reason3.Weight = 0.2171270954726569R
        '
        'cellScrap_reason4
        '
        Me.cellScrap_reason4.BackColor = System.Drawing.Color.Gainsboro
        Me.cellScrap_reason4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellScrap_reason4.Multiline = True
        Me.cellScrap_reason4.Name = "cellScrap_reason4"
        Me.cellScrap_reason4.StylePriority.UseBackColor = False
        Me.cellScrap_reason4.StylePriority.UseFont = False
        Me.cellScrap_reason4.StylePriority.UseTextAlignment = False
        Me.cellScrap_reason4.Text = "cellScrap_reason4"
        Me.cellScrap_reason4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellScrap_reason4.Weight = 0.2171272081885005R
        '
        'lblScrap_reasons
        '
        Me.lblScrap_reasons.BackColor = System.Drawing.Color.Gainsboro
        Me.lblScrap_reasons.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblScrap_reasons.LocationFloat = New DevExpress.Utils.PointFloat(806.9745!, 0.0!)
        Me.lblScrap_reasons.Multiline = True
        Me.lblScrap_reasons.Name = "lblScrap_reasons"
        Me.lblScrap_reasons.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblScrap_reasons.SizeF = New System.Drawing.SizeF(302.0251!, 23.0!)
        Me.lblScrap_reasons.StylePriority.UseBackColor = False
        Me.lblScrap_reasons.StylePriority.UseBorders = False
        Me.lblScrap_reasons.StylePriority.UseTextAlignment = False
        Me.lblScrap_reasons.Text = "scrap reasons(kg)"
        Me.lblScrap_reasons.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0001144409!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(806.9746!, 47.99998!)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDate, Me.cellMachine, Me.cellPart, Me.cellPart_info2, Me.cellPart_info3, Me.cellGoodQty, Me.cellRun_time, Me.cellProd_qty, Me.cellProd_qty_alt_unit})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 11.5R
        '
        'cellDate
        '
        Me.cellDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellDate.Multiline = True
        Me.cellDate.Name = "cellDate"
        Me.cellDate.StylePriority.UseFont = False
        Me.cellDate.StylePriority.UseTextAlignment = False
        Me.cellDate.Text = "cellDate"
        Me.cellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.cellDate.Weight = 0.23185077506049376R
        '
        'cellMachine
        '
        Me.cellMachine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMachine.Multiline = True
        Me.cellMachine.Name = "cellMachine"
        Me.cellMachine.StylePriority.UseFont = False
        Me.cellMachine.StylePriority.UseTextAlignment = False
        Me.cellMachine.Text = "cellMachine"
        Me.cellMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.cellMachine.Weight = 0.1968602708738166R
        '
        'cellPart
        '
        Me.cellPart.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellPart.Name = "cellPart"
        Me.cellPart.StylePriority.UseFont = False
        Me.cellPart.StylePriority.UseTextAlignment = False
        Me.cellPart.Text = "part"
        Me.cellPart.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.cellPart.Weight = 0.2649206363879518R
        '
        'cellPart_info2
        '
        Me.cellPart_info2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellPart_info2.Multiline = True
        Me.cellPart_info2.Name = "cellPart_info2"
        Me.cellPart_info2.StylePriority.UseFont = False
        Me.cellPart_info2.StylePriority.UseTextAlignment = False
        Me.cellPart_info2.Text = "cellPart_info2"
        Me.cellPart_info2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.cellPart_info2.Weight = 0.3868325395162029R
        '
        'cellPart_info3
        '
        Me.cellPart_info3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellPart_info3.Multiline = True
        Me.cellPart_info3.Name = "cellPart_info3"
        Me.cellPart_info3.StylePriority.UseFont = False
        Me.cellPart_info3.StylePriority.UseTextAlignment = False
        Me.cellPart_info3.Text = "cellPart_info3            "
        Me.cellPart_info3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.cellPart_info3.Weight = 0.4021580309573864R
        '
        'cellGoodQty
        '
        Me.cellGoodQty.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellGoodQty.Multiline = True
        Me.cellGoodQty.Name = "cellGoodQty"
        Me.cellGoodQty.StylePriority.UseFont = False
        Me.cellGoodQty.StylePriority.UseTextAlignment = False
        Me.cellGoodQty.Text = "cellGoodQty"
        Me.cellGoodQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellGoodQty.Weight = 0.26638987130676445R
        '
        'cellRun_time
        '
        Me.cellRun_time.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellRun_time.Name = "cellRun_time"
        Me.cellRun_time.StylePriority.UseFont = False
        Me.cellRun_time.StylePriority.UseTextAlignment = False
        Me.cellRun_time.Text = "run time"
        Me.cellRun_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellRun_time.Weight = 0.23817596963530435R
        '
        'cellProd_qty
        '
        Me.cellProd_qty.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellProd_qty.Name = "cellProd_qty"
        Me.cellProd_qty.StylePriority.UseFont = False
        Me.cellProd_qty.StylePriority.UseTextAlignment = False
        Me.cellProd_qty.Text = "producerat antal (styck)"
        Me.cellProd_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellProd_qty.Weight = 0.28303931699280194R
        '
        'cellProd_qty_alt_unit
        '
        Me.cellProd_qty_alt_unit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellProd_qty_alt_unit.Name = "cellProd_qty_alt_unit"
        Me.cellProd_qty_alt_unit.StylePriority.UseFont = False
        Me.cellProd_qty_alt_unit.StylePriority.UseTextAlignment = False
        Me.cellProd_qty_alt_unit.Text = "producerat antal (kg)"
        Me.cellProd_qty_alt_unit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.cellProd_qty_alt_unit.Weight = 0.2884940528559769R
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(9.934107E-05!, 47.99999!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.0!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotal, Me.tblTotalSumAltUnit, Me.XrLine5})
        Me.ReportFooter.HeightF = 76.04166!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(402.0882!, 11.45833!)
        Me.lblTotal.Multiline = True
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.StylePriority.UseTextAlignment = False
        Me.lblTotal.Text = "totalsumma"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblTotalSumAltUnit
        '
        Me.tblTotalSumAltUnit.LocationFloat = New DevExpress.Utils.PointFloat(551.6069!, 11.45833!)
        Me.tblTotalSumAltUnit.Name = "tblTotalSumAltUnit"
        Me.tblTotalSumAltUnit.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.tblTotalSumAltUnit.SizeF = New System.Drawing.SizeF(557.3932!, 25.0!)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 11.5R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time])")})
        Me.XrTableCell42.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell42.Summary = XrSummary1
        Me.XrTableCell42.Text = "run time"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell42.TextFormatString = "{0:0.00}"
        Me.XrTableCell42.Weight = 0.2342634646542516R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([prod_qty]-[scrap_qty_excluded_from_oee])")})
        Me.XrTableCell43.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell43.Summary = XrSummary2
        Me.XrTableCell43.Text = "prod qty"
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell43.TextFormatString = "{0:0.00}"
        Me.XrTableCell43.Weight = 0.27838942691469204R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([prod_qty_alt_unit]-[scrap_qty_alt_unit_excluded_from_oee])")})
        Me.XrTableCell44.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseFont = False
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell44.Summary = XrSummary3
        Me.XrTableCell44.Text = "prod cycles"
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell44.TextFormatString = "{0:0.00}"
        Me.XrTableCell44.Weight = 0.2837550311048078R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_0_alt_unit])")})
        Me.XrTableCell45.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell45.Multiline = True
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.StylePriority.UseFont = False
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell45.Summary = XrSummary4
        Me.XrTableCell45.Text = "XrTableCell4"
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell45.TextFormatString = "{0:0.00}"
        Me.XrTableCell45.Weight = 0.23547945941245124R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_1_alt_unit])")})
        Me.XrTableCell46.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell46.Multiline = True
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell46.Summary = XrSummary5
        Me.XrTableCell46.Text = "cellScrap_reason1"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell46.TextFormatString = "{0:0.00}"
        Me.XrTableCell46.Weight = 0.23547979252244636R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_2_alt_unit])")})
        Me.XrTableCell47.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell47.Multiline = True
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseFont = False
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell47.Summary = XrSummary6
        Me.XrTableCell47.Text = "cellScrap_reason2"
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell47.TextFormatString = "{0:0.00}"
        Me.XrTableCell47.Weight = 0.23548003386949923R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_3_alt_unit])")})
        Me.XrTableCell48.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell48.Multiline = True
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.StylePriority.UseFont = False
        Me.XrTableCell48.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell48.Summary = XrSummary7
        Me.XrTableCell48.Text = "cellScrap_reason3"
        Me.XrTableCell48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell48.TextFormatString = "{0:0.00}"
        Me.XrTableCell48.Weight = 0.2354786130435894R
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.374996!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'ghData
        '
        Me.ghData.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.ghData.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("part_no", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghData.HeightF = 25.0!
        Me.ghData.Name = "ghData"
        '
        'XrTable5
        '
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1109.0!, 25.0!)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell60, Me.XrTableCell59, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell61, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 11.5R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[trans_date]")})
        Me.XrTableCell60.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell60.Multiline = True
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.Text = "XrTableCell60"
        Me.XrTableCell60.Weight = 0.24507384928083242R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrTableCell59.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell59.Multiline = True
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "XrTableCell59"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell59.Weight = 0.20808742296138233R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_no] ")})
        Me.XrTableCell25.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.Text = "part"
        Me.XrTableCell25.Weight = 0.2800294702659605R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info2]")})
        Me.XrTableCell26.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell26.Multiline = True
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "XrTableCell8"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell26.Weight = 0.40889413874804703R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_info3]")})
        Me.XrTableCell27.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell27.Multiline = True
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "XrTableCell7"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell27.Weight = 0.4250936720119812R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([good_qty_alt_unit])")})
        Me.XrTableCell61.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell61.Multiline = True
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.StylePriority.UseFont = False
        Me.XrTableCell61.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell61.Summary = XrSummary8
        Me.XrTableCell61.Text = "0"
        Me.XrTableCell61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell61.TextFormatString = "{0:0.00}"
        Me.XrTableCell61.Weight = 0.28158221010078666R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time])")})
        Me.XrTableCell28.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell28.Summary = XrSummary9
        Me.XrTableCell28.Text = "run time"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell28.TextFormatString = "{0:0.00}"
        Me.XrTableCell28.Weight = 0.2517594135455249R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([prod_qty]-[scrap_qty_excluded_from_oee])")})
        Me.XrTableCell29.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseFont = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell29.Summary = XrSummary10
        Me.XrTableCell29.Text = "prod qty"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell29.TextFormatString = "{0:0.00}"
        Me.XrTableCell29.Weight = 0.2991812365233128R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([prod_qty_alt_unit]-[scrap_qty_alt_unit_excluded_from_oee])")})
        Me.XrTableCell30.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell30.Summary = XrSummary11
        Me.XrTableCell30.Text = "prod cycles"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell30.TextFormatString = "{0:0.00}"
        Me.XrTableCell30.Weight = 0.30494735177197224R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_0_alt_unit])")})
        Me.XrTableCell31.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell31.Multiline = True
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell31.Summary = XrSummary12
        Me.XrTableCell31.Text = "XrTableCell4"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell31.TextFormatString = "{0:0.00}"
        Me.XrTableCell31.Weight = 0.25306633606631523R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_1_alt_unit])")})
        Me.XrTableCell32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell32.Multiline = True
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell32.Summary = XrSummary13
        Me.XrTableCell32.Text = "cellScrap_reason1"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell32.TextFormatString = "{0:0.00}"
        Me.XrTableCell32.Weight = 0.25306597876987097R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_2_alt_unit])")})
        Me.XrTableCell33.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell33.Multiline = True
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell33.Summary = XrSummary14
        Me.XrTableCell33.Text = "cellScrap_reason2"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell33.TextFormatString = "{0:0.00}"
        Me.XrTableCell33.Weight = 0.25306606669327064R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_3_alt_unit])")})
        Me.XrTableCell34.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell34.Multiline = True
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseFont = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell34.Summary = XrSummary15
        Me.XrTableCell34.Text = "cellScrap_reason3"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell34.TextFormatString = "{0:0.00}"
        Me.XrTableCell34.Weight = 0.2530671006458119R
        '
        'tblMachineSumAltUnit
        '
        Me.tblMachineSumAltUnit.LocationFloat = New DevExpress.Utils.PointFloat(467.5925!, 2.083333!)
        Me.tblMachineSumAltUnit.Name = "tblMachineSumAltUnit"
        Me.tblMachineSumAltUnit.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.tblMachineSumAltUnit.SizeF = New System.Drawing.SizeF(641.4071!, 25.0!)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 11.5R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time])")})
        Me.XrTableCell35.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseFont = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell35.Summary = XrSummary16
        Me.XrTableCell35.Text = "run time"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell35.TextFormatString = "{0:0.00}"
        Me.XrTableCell35.Weight = 0.24975992517175652R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([prod_qty]-[scrap_qty_excluded_from_oee])")})
        Me.XrTableCell36.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.StylePriority.UseFont = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell36.Summary = XrSummary17
        Me.XrTableCell36.Text = "prod qty"
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell36.TextFormatString = "{0:0.00}"
        Me.XrTableCell36.Weight = 0.29680538460947586R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([prod_qty_alt_unit]-[scrap_qty_alt_unit_excluded_from_oee])")})
        Me.XrTableCell37.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseFont = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell37.Summary = XrSummary18
        Me.XrTableCell37.Text = "prod cycles"
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell37.TextFormatString = "{0:0.00}"
        Me.XrTableCell37.Weight = 0.30252545284555094R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_0_alt_unit])")})
        Me.XrTableCell38.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell38.Multiline = True
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseFont = False
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell38.Summary = XrSummary19
        Me.XrTableCell38.Text = "XrTableCell4"
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell38.TextFormatString = "{0:0.00}"
        Me.XrTableCell38.Weight = 0.2510567212874707R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_1_alt_unit])")})
        Me.XrTableCell39.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell39.Multiline = True
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell39.Summary = XrSummary20
        Me.XrTableCell39.Text = "cellScrap_reason1"
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell39.TextFormatString = "{0:0.00}"
        Me.XrTableCell39.Weight = 0.25105697829487433R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_2_alt_unit])")})
        Me.XrTableCell40.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell40.Multiline = True
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.StylePriority.UseFont = False
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell40.Summary = XrSummary21
        Me.XrTableCell40.Text = "cellScrap_reason2"
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell40.TextFormatString = "{0:0.00}"
        Me.XrTableCell40.Weight = 0.25105711817180526R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([sr_3_alt_unit])")})
        Me.XrTableCell41.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell41.Multiline = True
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.StylePriority.UseFont = False
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell41.Summary = XrSummary22
        Me.XrTableCell41.Text = "cellScrap_reason3"
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell41.TextFormatString = "{0:0.00}"
        Me.XrTableCell41.Weight = 0.25105407382394407R
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'ghMachineSort
        '
        Me.ghMachineSort.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghMachineSort.HeightF = 0.0!
        Me.ghMachineSort.Level = 3
        Me.ghMachineSort.Name = "ghMachineSort"
        '
        'gfSummation
        '
        Me.gfSummation.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblMachineSumAltUnit, Me.XrLine4})
        Me.gfSummation.HeightF = 47.45839!
        Me.gfSummation.Level = 2
        Me.gfSummation.Name = "gfSummation"
        '
        'ghDateSort
        '
        Me.ghDateSort.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("trans_date", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghDateSort.HeightF = 0.0!
        Me.ghDateSort.Level = 1
        Me.ghDateSort.Name = "ghDateSort"
        '
        'XrTableCell1
        '
        Me.XrTableCell1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([good_qty_alt_unit])")})
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Summary = New DevExpress.XtraReports.UI.XRSummary() With {.Running = DevExpress.XtraReports.UI.SummaryRunning.Group}
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell1.TextFormatString = "{0:0.00}"
        Me.XrTableCell1.Weight = 0.2793455171420702R
        '
        'fensavo_report_production_report_parts_per_day
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.ReportHeader, Me.GroupHeader1, Me.ghHeaders, Me.ReportFooter, Me.ghData, Me.ghMachineSort, Me.gfSummation, Me.ghDateSort})
        Me.DataMember = "OeeData"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.Version = "20.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotalSumAltUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblMachineSumAltUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachineSelection As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateSelection As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellPart As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRun_time As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProd_qty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProd_qty_alt_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents cellPart_info2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPart_info3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblScrap_reasons As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ghData As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents tblTotalSumAltUnit As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblMachineSumAltUnit As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellScrap_reason1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellScrap_reason2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellScrap_reason3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellScrap_reason4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGoodQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ghMachineSort As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents gfSummation As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMachine As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ghDateSort As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
End Class
