<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Class fensavo_pallet_flag_warehouse_hi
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
        Dim Code39ExtendedGenerator1 As DevExpress.XtraPrinting.BarCode.Code39ExtendedGenerator = New DevExpress.XtraPrinting.BarCode.Code39ExtendedGenerator()
        Dim Code39ExtendedGenerator2 As DevExpress.XtraPrinting.BarCode.Code39ExtendedGenerator = New DevExpress.XtraPrinting.BarCode.Code39ExtendedGenerator()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_pallet_flag_warehouse_hi))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabelGoods_mark = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGoods_mark_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_part_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReported_amount_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelReported_amount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrOther_info1_barcode = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrLabelOther_info1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_on_location = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_on_location_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrHeader_barcode_text = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrHeader_barcode = New DevExpress.XtraReports.UI.XRBarCode()
        Me.pbLogotype = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblWork_order = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_information = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPart_information, Me.XrLabelGoods_mark, Me.lblGoods_mark_label, Me.XrLine4, Me.XrLabel_part_description, Me.lblReported_amount_label, Me.XrLabelReported_amount, Me.XrLine3, Me.XrOther_info1_barcode, Me.XrLabelOther_info1, Me.XrLine2, Me.XrLabel_on_location, Me.XrLabel_on_location_label, Me.XrLine1})
        Me.Detail.HeightF = 377.5835!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabelGoods_mark
        '
        Me.XrLabelGoods_mark.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabelGoods_mark.CanGrow = False
        Me.XrLabelGoods_mark.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelGoods_mark.LocationFloat = New DevExpress.Utils.PointFloat(1.958291!, 286.167!)
        Me.XrLabelGoods_mark.Name = "XrLabelGoods_mark"
        Me.XrLabelGoods_mark.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelGoods_mark.SizeF = New System.Drawing.SizeF(785.0416!, 50.70825!)
        Me.XrLabelGoods_mark.StylePriority.UseBorders = False
        Me.XrLabelGoods_mark.StylePriority.UseFont = False
        Me.XrLabelGoods_mark.Text = "Goodsmärkning"
        Me.XrLabelGoods_mark.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'lblGoods_mark_label
        '
        Me.lblGoods_mark_label.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblGoods_mark_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblGoods_mark_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGoods_mark_label.LocationFloat = New DevExpress.Utils.PointFloat(1.999847!, 263.1669!)
        Me.lblGoods_mark_label.Name = "lblGoods_mark_label"
        Me.lblGoods_mark_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGoods_mark_label.SizeF = New System.Drawing.SizeF(199.625!, 23.00002!)
        Me.lblGoods_mark_label.StylePriority.UseBorders = False
        Me.lblGoods_mark_label.StylePriority.UseFont = False
        Me.lblGoods_mark_label.Text = "Godsmärke"
        '
        'XrLine4
        '
        Me.XrLine4.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 255.8752!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(787.0!, 7.291667!)
        '
        'XrLabel_part_description
        '
        Me.XrLabel_part_description.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel_part_description.CanGrow = False
        Me.XrLabel_part_description.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel_part_description.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 196.3335!)
        Me.XrLabel_part_description.Name = "XrLabel_part_description"
        Me.XrLabel_part_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_part_description.SizeF = New System.Drawing.SizeF(679.7915!, 59.54167!)
        Me.XrLabel_part_description.StylePriority.UseBorders = False
        Me.XrLabel_part_description.StylePriority.UseFont = False
        Me.XrLabel_part_description.StylePriority.UseTextAlignment = False
        Me.XrLabel_part_description.Text = "12"
        Me.XrLabel_part_description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel_part_description.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'lblReported_amount_label
        '
        Me.lblReported_amount_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblReported_amount_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReported_amount_label.LocationFloat = New DevExpress.Utils.PointFloat(679.7915!, 196.3335!)
        Me.lblReported_amount_label.Name = "lblReported_amount_label"
        Me.lblReported_amount_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReported_amount_label.SizeF = New System.Drawing.SizeF(107.2087!, 17.72913!)
        Me.lblReported_amount_label.StylePriority.UseBorders = False
        Me.lblReported_amount_label.StylePriority.UseFont = False
        Me.lblReported_amount_label.StylePriority.UseTextAlignment = False
        Me.lblReported_amount_label.Text = "Antal/Pall"
        Me.lblReported_amount_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabelReported_amount
        '
        Me.XrLabelReported_amount.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabelReported_amount.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelReported_amount.LocationFloat = New DevExpress.Utils.PointFloat(679.7915!, 214.0627!)
        Me.XrLabelReported_amount.Name = "XrLabelReported_amount"
        Me.XrLabelReported_amount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelReported_amount.SizeF = New System.Drawing.SizeF(107.2083!, 41.81258!)
        Me.XrLabelReported_amount.StylePriority.UseBorders = False
        Me.XrLabelReported_amount.StylePriority.UseFont = False
        Me.XrLabelReported_amount.StylePriority.UseTextAlignment = False
        Me.XrLabelReported_amount.Text = "4444"
        Me.XrLabelReported_amount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine3
        '
        Me.XrLine3.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 189.0419!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(787.0!, 7.291667!)
        '
        'XrOther_info1_barcode
        '
        Me.XrOther_info1_barcode.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrOther_info1_barcode.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 105.6251!)
        Me.XrOther_info1_barcode.Name = "XrOther_info1_barcode"
        Me.XrOther_info1_barcode.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.XrOther_info1_barcode.ShowText = False
        Me.XrOther_info1_barcode.SizeF = New System.Drawing.SizeF(787.0002!, 83.41675!)
        Code39ExtendedGenerator1.CalcCheckSum = False
        Code39ExtendedGenerator1.WideNarrowRatio = 3.0!
        Me.XrOther_info1_barcode.Symbology = Code39ExtendedGenerator1
        '
        'XrLabelOther_info1
        '
        Me.XrLabelOther_info1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLabelOther_info1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabelOther_info1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelOther_info1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.58332!)
        Me.XrLabelOther_info1.Name = "XrLabelOther_info1"
        Me.XrLabelOther_info1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelOther_info1.SizeF = New System.Drawing.SizeF(786.9999!, 68.04174!)
        Me.XrLabelOther_info1.StylePriority.UseBorders = False
        Me.XrLabelOther_info1.StylePriority.UseFont = False
        Me.XrLabelOther_info1.StylePriority.UseTextAlignment = False
        Me.XrLabelOther_info1.Text = "Produktkod"
        Me.XrLabelOther_info1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.29165!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(787.0!, 7.291667!)
        '
        'XrLabel_on_location
        '
        Me.XrLabel_on_location.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel_on_location.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 7.291667!)
        Me.XrLabel_on_location.Multiline = True
        Me.XrLabel_on_location.Name = "XrLabel_on_location"
        Me.XrLabel_on_location.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_on_location.SizeF = New System.Drawing.SizeF(686.9998!, 23.0!)
        Me.XrLabel_on_location.StylePriority.UseFont = False
        Me.XrLabel_on_location.Text = "XrLabel_on_location"
        '
        'XrLabel_on_location_label
        '
        Me.XrLabel_on_location_label.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel_on_location_label.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 7.291667!)
        Me.XrLabel_on_location_label.Multiline = True
        Me.XrLabel_on_location_label.Name = "XrLabel_on_location_label"
        Me.XrLabel_on_location_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_on_location_label.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel_on_location_label.StylePriority.UseFont = False
        Me.XrLabel_on_location_label.Text = "På plats"
        '
        'XrLine1
        '
        Me.XrLine1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(787.0!, 7.291667!)
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 20.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.ReportHeader.HeightF = 119.7917!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrPanel1
        '
        Me.XrPanel1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrPanel1.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrPanel1.CanGrow = False
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrHeader_barcode_text, Me.XrHeader_barcode, Me.pbLogotype})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(787.0!, 119.7917!)
        '
        'XrHeader_barcode_text
        '
        Me.XrHeader_barcode_text.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrHeader_barcode_text.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrHeader_barcode_text.CanGrow = False
        Me.XrHeader_barcode_text.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrHeader_barcode_text.LocationFloat = New DevExpress.Utils.PointFloat(306.0417!, 69.79166!)
        Me.XrHeader_barcode_text.Multiline = True
        Me.XrHeader_barcode_text.Name = "XrHeader_barcode_text"
        Me.XrHeader_barcode_text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrHeader_barcode_text.SizeF = New System.Drawing.SizeF(480.9583!, 50.0!)
        Me.XrHeader_barcode_text.StylePriority.UseFont = False
        Me.XrHeader_barcode_text.StylePriority.UseTextAlignment = False
        Me.XrHeader_barcode_text.Text = "XrBarcode_1"
        Me.XrHeader_barcode_text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrHeader_barcode
        '
        Me.XrHeader_barcode.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrHeader_barcode.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrHeader_barcode.LocationFloat = New DevExpress.Utils.PointFloat(306.0417!, 0.0!)
        Me.XrHeader_barcode.Name = "XrHeader_barcode"
        Me.XrHeader_barcode.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.XrHeader_barcode.SizeF = New System.Drawing.SizeF(480.9584!, 69.79166!)
        Code39ExtendedGenerator2.CalcCheckSum = False
        Code39ExtendedGenerator2.WideNarrowRatio = 3.0!
        Me.XrHeader_barcode.Symbology = Code39ExtendedGenerator2
        '
        'pbLogotype
        '
        Me.pbLogotype.ImageAlignment = DevExpress.XtraPrinting.ImageAlignment.TopCenter
        Me.pbLogotype.ImageSource = New DevExpress.XtraPrinting.Drawing.ImageSource("img", resources.GetString("pbLogotype.ImageSource"))
        Me.pbLogotype.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pbLogotype.Name = "pbLogotype"
        Me.pbLogotype.SizeF = New System.Drawing.SizeF(306.0417!, 119.7917!)
        Me.pbLogotype.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblWork_order, Me.XrLabel1})
        Me.ReportFooter.HeightF = 312.5!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'lblWork_order
        '
        Me.lblWork_order.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.lblWork_order.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblWork_order.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 234.4583!)
        Me.lblWork_order.Name = "lblWork_order"
        Me.lblWork_order.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWork_order.SizeF = New System.Drawing.SizeF(786.9999!, 68.04174!)
        Me.lblWork_order.StylePriority.UseBorders = False
        Me.lblWork_order.StylePriority.UseFont = False
        Me.lblWork_order.StylePriority.UseTextAlignment = False
        Me.lblWork_order.Text = "wo1020310240"
        Me.lblWork_order.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 150.7915!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(786.9999!, 83.66673!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Tillverkningsorder"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPart_information
        '
        Me.lblPart_information.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPart_information.CanGrow = False
        Me.lblPart_information.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_information.LocationFloat = New DevExpress.Utils.PointFloat(1.958378!, 336.8753!)
        Me.lblPart_information.Name = "lblPart_information"
        Me.lblPart_information.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_information.SizeF = New System.Drawing.SizeF(785.0416!, 40.70822!)
        Me.lblPart_information.StylePriority.UseBorders = False
        Me.lblPart_information.StylePriority.UseFont = False
        Me.lblPart_information.Text = "artikelinformation 1"
        Me.lblPart_information.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        Me.lblPart_information.Visible = False
        '
        'fensavo_pallet_flag_warehouse_hi
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrHeader_barcode_text As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrHeader_barcode As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents pbLogotype As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_on_location As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_on_location_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrOther_info1_barcode As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLabelOther_info1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_part_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReported_amount_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelReported_amount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabelGoods_mark As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGoods_mark_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblWork_order As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_information As DevExpress.XtraReports.UI.XRLabel
End Class
