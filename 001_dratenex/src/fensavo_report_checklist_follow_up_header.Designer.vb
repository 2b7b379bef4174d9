Imports DevExpress.XtraPrinting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_checklist_follow_up_header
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblProportion_cancelled = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProportion_performed = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblProportion_new = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProportion_with_deviation = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblWork_order = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRows = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblActivity = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblType = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.lblProportion_cancelled, Me.lblProportion_performed, Me.lblAmount, Me.XrLine3, Me.lblProportion_new, Me.lblProportion_with_deviation})
        Me.Detail.HeightF = 79.16667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 77.08334!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblProportion_cancelled
        '
        Me.lblProportion_cancelled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblProportion_cancelled.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 52.08333!)
        Me.lblProportion_cancelled.Name = "lblProportion_cancelled"
        Me.lblProportion_cancelled.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProportion_cancelled.SizeF = New System.Drawing.SizeF(562.9166!, 25.0!)
        Me.lblProportion_cancelled.StylePriority.UseFont = False
        Me.lblProportion_cancelled.StylePriority.UseTextAlignment = False
        Me.lblProportion_cancelled.Text = "Andel makulerade: 15%"
        Me.lblProportion_cancelled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblProportion_performed
        '
        Me.lblProportion_performed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblProportion_performed.LocationFloat = New DevExpress.Utils.PointFloat(1.589457E-05!, 27.08336!)
        Me.lblProportion_performed.Name = "lblProportion_performed"
        Me.lblProportion_performed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProportion_performed.SizeF = New System.Drawing.SizeF(562.9165!, 25.0!)
        Me.lblProportion_performed.StylePriority.UseFont = False
        Me.lblProportion_performed.StylePriority.UseTextAlignment = False
        Me.lblProportion_performed.Text = "Andel utförda: 10%"
        Me.lblProportion_performed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAmount
        '
        Me.lblAmount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblAmount.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmount.SizeF = New System.Drawing.SizeF(562.9165!, 25.0!)
        Me.lblAmount.StylePriority.UseFont = False
        Me.lblAmount.StylePriority.UseTextAlignment = False
        Me.lblAmount.Text = "Antal rader: 15"
        Me.lblAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.083333!)
        '
        'lblProportion_new
        '
        Me.lblProportion_new.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblProportion_new.LocationFloat = New DevExpress.Utils.PointFloat(562.9166!, 2.083365!)
        Me.lblProportion_new.Name = "lblProportion_new"
        Me.lblProportion_new.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProportion_new.SizeF = New System.Drawing.SizeF(546.0833!, 25.0!)
        Me.lblProportion_new.StylePriority.UseFont = False
        Me.lblProportion_new.StylePriority.UseTextAlignment = False
        Me.lblProportion_new.Text = "Andel nya: 75%"
        Me.lblProportion_new.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblProportion_with_deviation
        '
        Me.lblProportion_with_deviation.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblProportion_with_deviation.LocationFloat = New DevExpress.Utils.PointFloat(562.9166!, 27.08336!)
        Me.lblProportion_with_deviation.Name = "lblProportion_with_deviation"
        Me.lblProportion_with_deviation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProportion_with_deviation.SizeF = New System.Drawing.SizeF(546.0833!, 25.0!)
        Me.lblProportion_with_deviation.StylePriority.UseFont = False
        Me.lblProportion_with_deviation.StylePriority.UseTextAlignment = False
        Me.lblProportion_with_deviation.Text = "Andel med avvikelse: 7.5%"
        Me.lblProportion_with_deviation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.lblTitle_extra, Me.XrLine1, Me.lblCompany, Me.XrPageInfo1, Me.lblTitle, Me.lblCreated_date})
        Me.TopMargin.HeightF = 132.125!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(704.2084!, 49.33337!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(4.768372E-05!, 129.0834!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083344!)
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 106.0834!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(1020.942!, 23.00001!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseTextAlignment = False
        Me.lblCompany.Text = "Testcompany"
        Me.lblCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1038.65!, 106.0834!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(60.34998!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(4.768372E-05!, 69.54171!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1109.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Follow up: Checklist"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(964.6203!, 31.54171!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(134.3798!, 17.79166!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblWork_order, Me.lblRows, Me.lblPart, Me.lblActivity, Me.lblDate, Me.lblDepartment, Me.lblCategory, Me.lblMachine, Me.lblZone, Me.lblStatus, Me.lblType})
        Me.ReportHeader.HeightF = 150.0!
        Me.ReportHeader.KeepTogether = True
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblWork_order
        '
        Me.lblWork_order.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblWork_order.LocationFloat = New DevExpress.Utils.PointFloat(562.9166!, 125.0!)
        Me.lblWork_order.Name = "lblWork_order"
        Me.lblWork_order.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWork_order.SizeF = New System.Drawing.SizeF(546.0834!, 25.0!)
        Me.lblWork_order.StylePriority.UseFont = False
        Me.lblWork_order.StylePriority.UseTextAlignment = False
        Me.lblWork_order.Text = "Work_order: a - b"
        Me.lblWork_order.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRows
        '
        Me.lblRows.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblRows.LocationFloat = New DevExpress.Utils.PointFloat(1.589457E-05!, 125.0!)
        Me.lblRows.Name = "lblRows"
        Me.lblRows.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRows.SizeF = New System.Drawing.SizeF(562.9165!, 25.0!)
        Me.lblRows.StylePriority.UseFont = False
        Me.lblRows.StylePriority.UseTextAlignment = False
        Me.lblRows.Text = "Rows: 1,5-9,11"
        Me.lblRows.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPart
        '
        Me.lblPart.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPart.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.lblPart.Name = "lblPart"
        Me.lblPart.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart.SizeF = New System.Drawing.SizeF(562.9165!, 25.0!)
        Me.lblPart.StylePriority.UseFont = False
        Me.lblPart.StylePriority.UseTextAlignment = False
        Me.lblPart.Text = "Part: Tuggben - Tuggben XXXL"
        Me.lblPart.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblActivity
        '
        Me.lblActivity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblActivity.LocationFloat = New DevExpress.Utils.PointFloat(562.9165!, 100.0!)
        Me.lblActivity.Name = "lblActivity"
        Me.lblActivity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblActivity.SizeF = New System.Drawing.SizeF(546.0834!, 25.0!)
        Me.lblActivity.StylePriority.UseFont = False
        Me.lblActivity.StylePriority.UseTextAlignment = False
        Me.lblActivity.Text = "Activity: 115 - 118"
        Me.lblActivity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(1109.0!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDepartment
        '
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(1.589457E-05!, 25.0!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(562.9166!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(562.9166!, 25.0!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(546.0833!, 25.0!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine
        '
        Me.lblMachine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine.LocationFloat = New DevExpress.Utils.PointFloat(562.9166!, 50.0!)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine.SizeF = New System.Drawing.SizeF(546.0834!, 25.0!)
        Me.lblMachine.StylePriority.UseFont = False
        Me.lblMachine.StylePriority.UseTextAlignment = False
        Me.lblMachine.Text = "Maskin: 100 - B200"
        Me.lblMachine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(562.9166!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblStatus.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.0!)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStatus.SizeF = New System.Drawing.SizeF(562.9166!, 25.0!)
        Me.lblStatus.StylePriority.UseFont = False
        Me.lblStatus.StylePriority.UseTextAlignment = False
        Me.lblStatus.Text = "Status: Makulerad"
        Me.lblStatus.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblType.LocationFloat = New DevExpress.Utils.PointFloat(562.9166!, 75.0!)
        Me.lblType.Name = "lblType"
        Me.lblType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblType.SizeF = New System.Drawing.SizeF(546.0834!, 25.0!)
        Me.lblType.StylePriority.UseFont = False
        Me.lblType.StylePriority.UseTextAlignment = False
        Me.lblType.Text = "Type: Kalle test"
        Me.lblType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.XrPictureBox1.ImageUrl = "images\Fensavo_separerad.png"
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 31.54171!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(38.0!, 38.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'fensavo_report_checklist_follow_up_header
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 132, 30)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRows As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblActivity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblProportion_cancelled As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProportion_performed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblProportion_new As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProportion_with_deviation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWork_order As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
End Class
