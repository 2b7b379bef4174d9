<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_certificate_header
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_certificate_header))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_inspection_certificate_header = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_inspection_certificate_standard_header = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_information_header = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_order_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_order_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_part_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_part_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_address_1_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_address_1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_product_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_product = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_address_2_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_address_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_quantity_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_quantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_production_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_production_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_not_used = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_not_used_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_part_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_customer_part_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCertificate_generation_info = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_certificate_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_certificate_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_certificate_date_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_certificate_date = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPicture_Box_logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel_disclaimer = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrCertificate_generation_info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 3.125!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 10.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 5.833244!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrTable1, Me.XrCertificate_generation_info, Me.XrPicture_Box_logo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 309.375!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable2
        '
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.9166!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(807.0001!, 25.0!)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_inspection_certificate_header, Me.XrCell_inspection_certificate_standard_header, Me.XrCell_customer_information_header})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrCell_inspection_certificate_header
        '
        Me.XrCell_inspection_certificate_header.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_inspection_certificate_header.Dpi = 100.0!
        Me.XrCell_inspection_certificate_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrCell_inspection_certificate_header.Name = "XrCell_inspection_certificate_header"
        Me.XrCell_inspection_certificate_header.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_inspection_certificate_header.StylePriority.UseBorders = False
        Me.XrCell_inspection_certificate_header.StylePriority.UseFont = False
        Me.XrCell_inspection_certificate_header.StylePriority.UsePadding = False
        Me.XrCell_inspection_certificate_header.Text = "Inspection Certificate 3.1"
        Me.XrCell_inspection_certificate_header.Weight = 0.50000001150754162R
        '
        'XrCell_inspection_certificate_standard_header
        '
        Me.XrCell_inspection_certificate_standard_header.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_inspection_certificate_standard_header.Dpi = 100.0!
        Me.XrCell_inspection_certificate_standard_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.XrCell_inspection_certificate_standard_header.Name = "XrCell_inspection_certificate_standard_header"
        Me.XrCell_inspection_certificate_standard_header.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_inspection_certificate_standard_header.StylePriority.UseBorders = False
        Me.XrCell_inspection_certificate_standard_header.StylePriority.UseFont = False
        Me.XrCell_inspection_certificate_standard_header.StylePriority.UsePadding = False
        Me.XrCell_inspection_certificate_standard_header.Text = "According to EN 10204"
        Me.XrCell_inspection_certificate_standard_header.Weight = 0.49999998257206063R
        '
        'XrCell_customer_information_header
        '
        Me.XrCell_customer_information_header.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_customer_information_header.Dpi = 100.0!
        Me.XrCell_customer_information_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrCell_customer_information_header.Name = "XrCell_customer_information_header"
        Me.XrCell_customer_information_header.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_information_header.StylePriority.UseBorders = False
        Me.XrCell_customer_information_header.StylePriority.UseFont = False
        Me.XrCell_customer_information_header.StylePriority.UsePadding = False
        Me.XrCell_customer_information_header.Text = "Customer Information"
        Me.XrCell_customer_information_header.Weight = 1.0000000756321549R
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 162.9166!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow8, Me.XrTableRow7, Me.XrTableRow6, Me.XrTableRow5})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(807.0001!, 122.9166!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_order_no_label, Me.XrCell_order_no, Me.XrCell_customer_label, Me.XrCell_customer})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrCell_order_no_label
        '
        Me.XrCell_order_no_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_order_no_label.Dpi = 100.0!
        Me.XrCell_order_no_label.Name = "XrCell_order_no_label"
        Me.XrCell_order_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_order_no_label.StylePriority.UseBorders = False
        Me.XrCell_order_no_label.StylePriority.UsePadding = False
        Me.XrCell_order_no_label.Text = "Contoso Tubing Order No"
        Me.XrCell_order_no_label.Weight = 1.0R
        '
        'XrCell_order_no
        '
        Me.XrCell_order_no.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_order_no.Dpi = 100.0!
        Me.XrCell_order_no.Name = "XrCell_order_no"
        Me.XrCell_order_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_order_no.StylePriority.UseBorders = False
        Me.XrCell_order_no.StylePriority.UsePadding = False
        Me.XrCell_order_no.Text = "XrCell_order_no"
        Me.XrCell_order_no.Weight = 1.0R
        '
        'XrCell_customer_label
        '
        Me.XrCell_customer_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_customer_label.Dpi = 100.0!
        Me.XrCell_customer_label.Name = "XrCell_customer_label"
        Me.XrCell_customer_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_label.StylePriority.UseBorders = False
        Me.XrCell_customer_label.StylePriority.UsePadding = False
        Me.XrCell_customer_label.Text = "Customer"
        Me.XrCell_customer_label.Weight = 1.0R
        '
        'XrCell_customer
        '
        Me.XrCell_customer.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_customer.Dpi = 100.0!
        Me.XrCell_customer.Name = "XrCell_customer"
        Me.XrCell_customer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer.StylePriority.UseBorders = False
        Me.XrCell_customer.StylePriority.UsePadding = False
        Me.XrCell_customer.Text = "XrCell_customer"
        Me.XrCell_customer.Weight = 1.0R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_part_no_label, Me.XrCell_part_no, Me.XrCell_customer_address_1_label, Me.XrCell_customer_address_1})
        Me.XrTableRow8.Dpi = 100.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrCell_part_no_label
        '
        Me.XrCell_part_no_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_part_no_label.Dpi = 100.0!
        Me.XrCell_part_no_label.Name = "XrCell_part_no_label"
        Me.XrCell_part_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_part_no_label.StylePriority.UseBorders = False
        Me.XrCell_part_no_label.StylePriority.UsePadding = False
        Me.XrCell_part_no_label.Text = "Article No"
        Me.XrCell_part_no_label.Weight = 1.0R
        '
        'XrCell_part_no
        '
        Me.XrCell_part_no.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_part_no.Dpi = 100.0!
        Me.XrCell_part_no.Name = "XrCell_part_no"
        Me.XrCell_part_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_part_no.StylePriority.UseBorders = False
        Me.XrCell_part_no.StylePriority.UsePadding = False
        Me.XrCell_part_no.Text = "XrCell_part_no"
        Me.XrCell_part_no.Weight = 1.0R
        '
        'XrCell_customer_address_1_label
        '
        Me.XrCell_customer_address_1_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_customer_address_1_label.Dpi = 100.0!
        Me.XrCell_customer_address_1_label.Name = "XrCell_customer_address_1_label"
        Me.XrCell_customer_address_1_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_address_1_label.StylePriority.UseBorders = False
        Me.XrCell_customer_address_1_label.StylePriority.UsePadding = False
        Me.XrCell_customer_address_1_label.Weight = 1.0R
        '
        'XrCell_customer_address_1
        '
        Me.XrCell_customer_address_1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_customer_address_1.Dpi = 100.0!
        Me.XrCell_customer_address_1.Name = "XrCell_customer_address_1"
        Me.XrCell_customer_address_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_address_1.StylePriority.UseBorders = False
        Me.XrCell_customer_address_1.StylePriority.UsePadding = False
        Me.XrCell_customer_address_1.Text = "XrCell_customer_address_1"
        Me.XrCell_customer_address_1.Weight = 1.0R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_product_label, Me.XrCell_product, Me.XrCell_customer_address_2_label, Me.XrCell_customer_address_2})
        Me.XrTableRow7.Dpi = 100.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrCell_product_label
        '
        Me.XrCell_product_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_product_label.Dpi = 100.0!
        Me.XrCell_product_label.Name = "XrCell_product_label"
        Me.XrCell_product_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_product_label.StylePriority.UseBorders = False
        Me.XrCell_product_label.StylePriority.UsePadding = False
        Me.XrCell_product_label.Text = "Product"
        Me.XrCell_product_label.Weight = 1.0R
        '
        'XrCell_product
        '
        Me.XrCell_product.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_product.Dpi = 100.0!
        Me.XrCell_product.Name = "XrCell_product"
        Me.XrCell_product.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_product.StylePriority.UseBorders = False
        Me.XrCell_product.StylePriority.UsePadding = False
        Me.XrCell_product.Text = "XrCell_product"
        Me.XrCell_product.Weight = 1.0R
        '
        'XrCell_customer_address_2_label
        '
        Me.XrCell_customer_address_2_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_customer_address_2_label.Dpi = 100.0!
        Me.XrCell_customer_address_2_label.Name = "XrCell_customer_address_2_label"
        Me.XrCell_customer_address_2_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_address_2_label.StylePriority.UseBorders = False
        Me.XrCell_customer_address_2_label.StylePriority.UsePadding = False
        Me.XrCell_customer_address_2_label.Weight = 1.0R
        '
        'XrCell_customer_address_2
        '
        Me.XrCell_customer_address_2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_customer_address_2.Dpi = 100.0!
        Me.XrCell_customer_address_2.Name = "XrCell_customer_address_2"
        Me.XrCell_customer_address_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_address_2.StylePriority.UseBorders = False
        Me.XrCell_customer_address_2.StylePriority.UsePadding = False
        Me.XrCell_customer_address_2.Text = "XrCell_customer_address_2"
        Me.XrCell_customer_address_2.Weight = 1.0R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_quantity_label, Me.XrCell_quantity, Me.XrCell_customer_production_no_label, Me.XrCell_customer_production_no})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrCell_quantity_label
        '
        Me.XrCell_quantity_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_quantity_label.Dpi = 100.0!
        Me.XrCell_quantity_label.Name = "XrCell_quantity_label"
        Me.XrCell_quantity_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_quantity_label.StylePriority.UseBorders = False
        Me.XrCell_quantity_label.StylePriority.UsePadding = False
        Me.XrCell_quantity_label.Text = "Quantity in this delivery"
        Me.XrCell_quantity_label.Weight = 1.0R
        '
        'XrCell_quantity
        '
        Me.XrCell_quantity.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_quantity.Dpi = 100.0!
        Me.XrCell_quantity.Name = "XrCell_quantity"
        Me.XrCell_quantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_quantity.StylePriority.UseBorders = False
        Me.XrCell_quantity.StylePriority.UsePadding = False
        Me.XrCell_quantity.Text = "XrCell_quantity"
        Me.XrCell_quantity.Weight = 1.0R
        '
        'XrCell_customer_production_no_label
        '
        Me.XrCell_customer_production_no_label.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrCell_customer_production_no_label.Dpi = 100.0!
        Me.XrCell_customer_production_no_label.Name = "XrCell_customer_production_no_label"
        Me.XrCell_customer_production_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_production_no_label.StylePriority.UseBorders = False
        Me.XrCell_customer_production_no_label.StylePriority.UsePadding = False
        Me.XrCell_customer_production_no_label.Text = "Customer P.O No"
        Me.XrCell_customer_production_no_label.Weight = 1.0R
        '
        'XrCell_customer_production_no
        '
        Me.XrCell_customer_production_no.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrCell_customer_production_no.Dpi = 100.0!
        Me.XrCell_customer_production_no.Name = "XrCell_customer_production_no"
        Me.XrCell_customer_production_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_production_no.StylePriority.UseBorders = False
        Me.XrCell_customer_production_no.StylePriority.UsePadding = False
        Me.XrCell_customer_production_no.Text = "XrCell_customer_production_no"
        Me.XrCell_customer_production_no.Weight = 1.0R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_not_used, Me.XrCell_not_used_2, Me.XrCell_customer_part_no_label, Me.XrCell_customer_part_no})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrCell_not_used
        '
        Me.XrCell_not_used.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_not_used.Dpi = 100.0!
        Me.XrCell_not_used.Name = "XrCell_not_used"
        Me.XrCell_not_used.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_not_used.StylePriority.UseBorders = False
        Me.XrCell_not_used.StylePriority.UsePadding = False
        Me.XrCell_not_used.Weight = 1.0R
        '
        'XrCell_not_used_2
        '
        Me.XrCell_not_used_2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_not_used_2.Dpi = 100.0!
        Me.XrCell_not_used_2.Name = "XrCell_not_used_2"
        Me.XrCell_not_used_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_not_used_2.StylePriority.UseBorders = False
        Me.XrCell_not_used_2.StylePriority.UsePadding = False
        Me.XrCell_not_used_2.Weight = 1.0R
        '
        'XrCell_customer_part_no_label
        '
        Me.XrCell_customer_part_no_label.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrCell_customer_part_no_label.Dpi = 100.0!
        Me.XrCell_customer_part_no_label.Name = "XrCell_customer_part_no_label"
        Me.XrCell_customer_part_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_part_no_label.StylePriority.UseBorders = False
        Me.XrCell_customer_part_no_label.StylePriority.UsePadding = False
        Me.XrCell_customer_part_no_label.Text = "Customer Article No"
        Me.XrCell_customer_part_no_label.Weight = 1.0R
        '
        'XrCell_customer_part_no
        '
        Me.XrCell_customer_part_no.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_customer_part_no.Dpi = 100.0!
        Me.XrCell_customer_part_no.Name = "XrCell_customer_part_no"
        Me.XrCell_customer_part_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCell_customer_part_no.StylePriority.UseBorders = False
        Me.XrCell_customer_part_no.StylePriority.UsePadding = False
        Me.XrCell_customer_part_no.Text = "XrCell_customer_part_no"
        Me.XrCell_customer_part_no.Weight = 1.0R
        '
        'XrCertificate_generation_info
        '
        Me.XrCertificate_generation_info.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCertificate_generation_info.Dpi = 100.0!
        Me.XrCertificate_generation_info.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.XrCertificate_generation_info.LocationFloat = New DevExpress.Utils.PointFloat(517.4166!, 93.33331!)
        Me.XrCertificate_generation_info.Name = "XrCertificate_generation_info"
        Me.XrCertificate_generation_info.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrCertificate_generation_info.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrCertificate_generation_info.SizeF = New System.Drawing.SizeF(289.5834!, 30.0!)
        Me.XrCertificate_generation_info.StylePriority.UseBorders = False
        Me.XrCertificate_generation_info.StylePriority.UseFont = False
        Me.XrCertificate_generation_info.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_certificate_no_label, Me.XrCell_certificate_no})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrCell_certificate_no_label
        '
        Me.XrCell_certificate_no_label.Dpi = 100.0!
        Me.XrCell_certificate_no_label.Name = "XrCell_certificate_no_label"
        Me.XrCell_certificate_no_label.Text = "Certificate No"
        Me.XrCell_certificate_no_label.Weight = 1.0R
        '
        'XrCell_certificate_no
        '
        Me.XrCell_certificate_no.Dpi = 100.0!
        Me.XrCell_certificate_no.Name = "XrCell_certificate_no"
        Me.XrCell_certificate_no.Text = "XrCell_certificate_no"
        Me.XrCell_certificate_no.Weight = 1.0R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_certificate_date_label, Me.XrCell_certificate_date})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrCell_certificate_date_label
        '
        Me.XrCell_certificate_date_label.Dpi = 100.0!
        Me.XrCell_certificate_date_label.Name = "XrCell_certificate_date_label"
        Me.XrCell_certificate_date_label.Text = "Certificate Date"
        Me.XrCell_certificate_date_label.Weight = 1.0R
        '
        'XrCell_certificate_date
        '
        Me.XrCell_certificate_date.Dpi = 100.0!
        Me.XrCell_certificate_date.Name = "XrCell_certificate_date"
        Me.XrCell_certificate_date.Text = "2017-03-21"
        Me.XrCell_certificate_date.Weight = 1.0R
        '
        'XrPicture_Box_logo
        '
        Me.XrPicture_Box_logo.Dpi = 100.0!
        Me.XrPicture_Box_logo.Image = CType(resources.GetObject("XrPicture_Box_logo.Image"), System.Drawing.Image)
        Me.XrPicture_Box_logo.LocationFloat = New DevExpress.Utils.PointFloat(335.0!, 0.0!)
        Me.XrPicture_Box_logo.Name = "XrPicture_Box_logo"
        Me.XrPicture_Box_logo.SizeF = New System.Drawing.SizeF(156.2499!, 45.0!)
        Me.XrPicture_Box_logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel_disclaimer})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 50.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'XrLabel_disclaimer
        '
        Me.XrLabel_disclaimer.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel_disclaimer.Dpi = 100.0!
        Me.XrLabel_disclaimer.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.XrLabel_disclaimer.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel_disclaimer.Multiline = True
        Me.XrLabel_disclaimer.Name = "XrLabel_disclaimer"
        Me.XrLabel_disclaimer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_disclaimer.SizeF = New System.Drawing.SizeF(807.0001!, 49.375!)
        Me.XrLabel_disclaimer.StylePriority.UseBorders = False
        Me.XrLabel_disclaimer.StylePriority.UseFont = False
        Me.XrLabel_disclaimer.Text = resources.GetString("XrLabel_disclaimer.Text")
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrPageInfo1})
        Me.PageFooter.Dpi = 100.0!
        Me.PageFooter.HeightF = 78.125!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(807.0!, 50.0!)
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow11.Dpi = 100.0!
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Contoso Tubing Ltd Box 1, 000 00 Sampletown, Exampleland   Phone +00 000 000 00  Fax +00 000 000 01"
        Me.XrTableCell7.Weight = 1.0R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow9.Dpi = 100.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Registered no: 000000-0000   Registered office: Box 2, 000 00 Sampletown, Exampleland   V.A.T XX 000000-0000"
        Me.XrTableCell1.Weight = 1.0R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow10.Dpi = 100.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "E-mail: info@contoso-tubing.example   www.contoso-tubing.example"
        Me.XrTableCell4.Weight = 1.0R
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 100.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(707.0001!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fensavo_report_certificate_header
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 6)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrCertificate_generation_info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrPicture_Box_logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrCertificate_generation_info As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_certificate_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_certificate_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_certificate_date_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_certificate_date As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_inspection_certificate_header As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_inspection_certificate_standard_header As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_information_header As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_part_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_part_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_address_1_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_address_1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_product_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_product As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_address_2_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_address_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_quantity_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_quantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_production_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_production_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_not_used As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_not_used_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_part_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_part_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel_disclaimer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_order_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_order_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_customer As DevExpress.XtraReports.UI.XRTableCell
End Class
