''' <summary>
''' Designer-built A4 pallet flag layout. Widths are in hundredths of an inch: page 827 minus 20
''' left and 20 right margins leaves 787, the width the panels use. The 67 top margin holds the logo
''' and title.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class fensavo_pallet_flag_warehouse
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no container-held parts. Disposing is
        ' False on finalizer calls, which must not touch managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so XtraReport always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_pallet_flag_warehouse))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblReported_amount = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReported_amount_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblReport_signature_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_signature = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRegistered_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_date_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTransaction_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperation_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperation = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblGoods_mark_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInfo_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGoods_mark = New DevExpress.XtraReports.UI.XRLabel()
        Me.SubBand1 = New DevExpress.XtraReports.UI.SubBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblPallet_flag_wharehouse = New DevExpress.XtraReports.UI.XRLabel()
        Me.pbLogotype = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblCustomer_name_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescription_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescription_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPart_no_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_part_no_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_part_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblTo_nr_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTo_nr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_order_nr_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_order_nr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWeek_done_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWeek_done = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_amount_to_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_amount_to = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2, Me.XrPanel3})
        Me.Detail.HeightF = 311.4584!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SubBands.AddRange(New DevExpress.XtraReports.UI.SubBand() {Me.SubBand1})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel2
        '
        Me.XrPanel2.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrPanel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblReported_amount, Me.lblReported_amount_label, Me.XrLine7, Me.lblReport_signature_label, Me.lblReport_signature, Me.lblRegistered_time, Me.lblReport_date_label, Me.lblTransaction_time, Me.lblOperation_description, Me.lblOperation})
        Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.SizeF = New System.Drawing.SizeF(786.9999!, 122.5!)
        Me.XrPanel2.StylePriority.UseBorders = False
        '
        'lblReported_amount
        '
        Me.lblReported_amount.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblReported_amount.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReported_amount.LocationFloat = New DevExpress.Utils.PointFloat(597.8337!, 78.00001!)
        Me.lblReported_amount.Name = "lblReported_amount"
        Me.lblReported_amount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReported_amount.SizeF = New System.Drawing.SizeF(179.1667!, 41.81258!)
        Me.lblReported_amount.StylePriority.UseBorders = False
        Me.lblReported_amount.StylePriority.UseFont = False
        Me.lblReported_amount.StylePriority.UseTextAlignment = False
        Me.lblReported_amount.Text = "12"
        Me.lblReported_amount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReported_amount_label
        '
        Me.lblReported_amount_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblReported_amount_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReported_amount_label.LocationFloat = New DevExpress.Utils.PointFloat(659.0839!, 60.27088!)
        Me.lblReported_amount_label.Name = "lblReported_amount_label"
        Me.lblReported_amount_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReported_amount_label.SizeF = New System.Drawing.SizeF(117.9165!, 17.72913!)
        Me.lblReported_amount_label.StylePriority.UseBorders = False
        Me.lblReported_amount_label.StylePriority.UseFont = False
        Me.lblReported_amount_label.StylePriority.UseTextAlignment = False
        Me.lblReported_amount_label.Text = "Rapp. antal"
        Me.lblReported_amount_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(1.041627!, 58.18755!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(785.9584!, 2.083332!)
        '
        'lblReport_signature_label
        '
        Me.lblReport_signature_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblReport_signature_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_signature_label.LocationFloat = New DevExpress.Utils.PointFloat(264.5415!, 60.27082!)
        Me.lblReport_signature_label.Name = "lblReport_signature_label"
        Me.lblReport_signature_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_signature_label.SizeF = New System.Drawing.SizeF(134.375!, 22.9167!)
        Me.lblReport_signature_label.StylePriority.UseBorders = False
        Me.lblReport_signature_label.StylePriority.UseFont = False
        Me.lblReport_signature_label.Text = "Rapp. sign."
        '
        'lblReport_signature
        '
        Me.lblReport_signature.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblReport_signature.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_signature.LocationFloat = New DevExpress.Utils.PointFloat(264.5415!, 83.18755!)
        Me.lblReport_signature.Name = "lblReport_signature"
        Me.lblReport_signature.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_signature.SizeF = New System.Drawing.SizeF(100.0!, 36.62502!)
        Me.lblReport_signature.StylePriority.UseBorders = False
        Me.lblReport_signature.StylePriority.UseFont = False
        Me.lblReport_signature.Text = "Sign"
        '
        'lblRegistered_time
        '
        Me.lblRegistered_time.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRegistered_time.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistered_time.LocationFloat = New DevExpress.Utils.PointFloat(125.9167!, 83.18755!)
        Me.lblRegistered_time.Name = "lblRegistered_time"
        Me.lblRegistered_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRegistered_time.SizeF = New System.Drawing.SizeF(100.0!, 23.00001!)
        Me.lblRegistered_time.StylePriority.UseBorders = False
        Me.lblRegistered_time.StylePriority.UseFont = False
        Me.lblRegistered_time.Text = "Reg tid"
        '
        'lblReport_date_label
        '
        Me.lblReport_date_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblReport_date_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_date_label.LocationFloat = New DevExpress.Utils.PointFloat(1.958283!, 60.27088!)
        Me.lblReport_date_label.Name = "lblReport_date_label"
        Me.lblReport_date_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_date_label.SizeF = New System.Drawing.SizeF(262.5416!, 22.91666!)
        Me.lblReport_date_label.StylePriority.UseBorders = False
        Me.lblReport_date_label.StylePriority.UseFont = False
        Me.lblReport_date_label.Text = "Rapporteringsdatum"
        '
        'lblTransaction_time
        '
        Me.lblTransaction_time.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTransaction_time.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransaction_time.LocationFloat = New DevExpress.Utils.PointFloat(1.958282!, 83.18755!)
        Me.lblTransaction_time.Name = "lblTransaction_time"
        Me.lblTransaction_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTransaction_time.SizeF = New System.Drawing.SizeF(123.9584!, 23.00002!)
        Me.lblTransaction_time.StylePriority.UseBorders = False
        Me.lblTransaction_time.StylePriority.UseFont = False
        Me.lblTransaction_time.Text = "2016-12-30"
        '
        'lblOperation_description
        '
        Me.lblOperation_description.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOperation_description.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperation_description.LocationFloat = New DevExpress.Utils.PointFloat(1.958282!, 31.0209!)
        Me.lblOperation_description.Name = "lblOperation_description"
        Me.lblOperation_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperation_description.SizeF = New System.Drawing.SizeF(777.0001!, 27.16666!)
        Me.lblOperation_description.StylePriority.UseBorders = False
        Me.lblOperation_description.StylePriority.UseFont = False
        Me.lblOperation_description.Text = "Benämning"
        '
        'lblOperation
        '
        Me.lblOperation.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOperation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperation.LocationFloat = New DevExpress.Utils.PointFloat(1.958282!, 10.0!)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperation.SizeF = New System.Drawing.SizeF(100.0!, 21.02089!)
        Me.lblOperation.StylePriority.UseBorders = False
        Me.lblOperation.StylePriority.UseFont = False
        Me.lblOperation.Text = "Operation"
        '
        'XrPanel3
        '
        Me.XrPanel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGoods_mark_label, Me.lblInfo_1, Me.lblGoods_mark})
        Me.XrPanel3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 122.5!)
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.SizeF = New System.Drawing.SizeF(787.0001!, 171.6667!)
        Me.XrPanel3.StylePriority.UseBorders = False
        '
        'lblGoods_mark_label
        '
        Me.lblGoods_mark_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblGoods_mark_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGoods_mark_label.LocationFloat = New DevExpress.Utils.PointFloat(1.999847!, 2.041748!)
        Me.lblGoods_mark_label.Name = "lblGoods_mark_label"
        Me.lblGoods_mark_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGoods_mark_label.SizeF = New System.Drawing.SizeF(199.625!, 23.00002!)
        Me.lblGoods_mark_label.StylePriority.UseBorders = False
        Me.lblGoods_mark_label.StylePriority.UseFont = False
        Me.lblGoods_mark_label.Text = "Godsmärke"
        '
        'lblInfo_1
        '
        Me.lblInfo_1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInfo_1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_1.LocationFloat = New DevExpress.Utils.PointFloat(1.999855!, 25.04181!)
        Me.lblInfo_1.Name = "lblInfo_1"
        Me.lblInfo_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInfo_1.SizeF = New System.Drawing.SizeF(777.0003!, 34.45831!)
        Me.lblInfo_1.StylePriority.UseBorders = False
        Me.lblInfo_1.StylePriority.UseFont = False
        Me.lblInfo_1.Text = "Info 1"
        '
        'lblGoods_mark
        '
        Me.lblGoods_mark.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblGoods_mark.Font = New System.Drawing.Font("Arial", 63.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGoods_mark.LocationFloat = New DevExpress.Utils.PointFloat(1.958283!, 59.50009!)
        Me.lblGoods_mark.Name = "lblGoods_mark"
        Me.lblGoods_mark.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGoods_mark.SizeF = New System.Drawing.SizeF(777.0003!, 104.8749!)
        Me.lblGoods_mark.StylePriority.UseBorders = False
        Me.lblGoods_mark.StylePriority.UseFont = False
        Me.lblGoods_mark.Text = "Goodsmärkning"
        '
        'SubBand1
        '
        Me.SubBand1.HeightF = 2.083333!
        Me.SubBand1.Name = "SubBand1"
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPallet_flag_wharehouse, Me.pbLogotype})
        Me.TopMargin.HeightF = 67.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPallet_flag_wharehouse
        '
        Me.lblPallet_flag_wharehouse.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPallet_flag_wharehouse.LocationFloat = New DevExpress.Utils.PointFloat(386.3749!, 21.99999!)
        Me.lblPallet_flag_wharehouse.Name = "lblPallet_flag_wharehouse"
        Me.lblPallet_flag_wharehouse.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPallet_flag_wharehouse.SizeF = New System.Drawing.SizeF(400.6251!, 45.0!)
        Me.lblPallet_flag_wharehouse.StylePriority.UseFont = False
        Me.lblPallet_flag_wharehouse.StylePriority.UseTextAlignment = False
        Me.lblPallet_flag_wharehouse.Text = "PALLFLAGGA LAGER"
        Me.lblPallet_flag_wharehouse.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'pbLogotype
        '
        Me.pbLogotype.ImageSource = New DevExpress.XtraPrinting.Drawing.ImageSource("img", resources.GetString("pbLogotype.ImageSource"))
        Me.pbLogotype.LocationFloat = New DevExpress.Utils.PointFloat(0!, 22.0!)
        Me.pbLogotype.Name = "pbLogotype"
        Me.pbLogotype.SizeF = New System.Drawing.SizeF(101.0!, 45.0!)
        Me.pbLogotype.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 4.166667!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.ReportHeader.HeightF = 219.4583!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrPanel1
        '
        Me.XrPanel1.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCustomer_name_label, Me.lblDescription_label, Me.lblCustomer_name, Me.lblPart_description, Me.lblDescription_2, Me.XrLine2, Me.lblPart_no_label, Me.lblCustomer_part_no_label, Me.lblPart_no, Me.lblCustomer_part_no, Me.XrLine3, Me.XrLine4, Me.XrLine5, Me.lblTo_nr_label, Me.lblTo_nr, Me.lblCustomer_order_nr_label, Me.lblCustomer_order_nr, Me.lblWeek_done_label, Me.lblWeek_done, Me.lblTotal_amount_to_label, Me.lblTotal_amount_to})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(787.0!, 219.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'lblCustomer_name_label
        '
        Me.lblCustomer_name_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomer_name_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_name_label.LocationFloat = New DevExpress.Utils.PointFloat(1.958283!, 12.97917!)
        Me.lblCustomer_name_label.Name = "lblCustomer_name_label"
        Me.lblCustomer_name_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_name_label.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblCustomer_name_label.StylePriority.UseBorders = False
        Me.lblCustomer_name_label.StylePriority.UseFont = False
        Me.lblCustomer_name_label.Text = "Kundnamn"
        '
        'lblDescription_label
        '
        Me.lblDescription_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDescription_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription_label.LocationFloat = New DevExpress.Utils.PointFloat(386.3749!, 10.0!)
        Me.lblDescription_label.Name = "lblDescription_label"
        Me.lblDescription_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescription_label.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblDescription_label.StylePriority.UseBorders = False
        Me.lblDescription_label.StylePriority.UseFont = False
        Me.lblDescription_label.Text = "Benämning"
        '
        'lblCustomer_name
        '
        Me.lblCustomer_name.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomer_name.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_name.LocationFloat = New DevExpress.Utils.PointFloat(1.958283!, 35.97918!)
        Me.lblCustomer_name.Name = "lblCustomer_name"
        Me.lblCustomer_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_name.SizeF = New System.Drawing.SizeF(384.3751!, 38.625!)
        Me.lblCustomer_name.StylePriority.UseBorders = False
        Me.lblCustomer_name.StylePriority.UseFont = False
        Me.lblCustomer_name.Text = "Kundnamn"
        '
        'lblPart_description
        '
        Me.lblPart_description.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPart_description.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_description.LocationFloat = New DevExpress.Utils.PointFloat(386.3749!, 35.97915!)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_description.SizeF = New System.Drawing.SizeF(390.6252!, 38.62503!)
        Me.lblPart_description.StylePriority.UseBorders = False
        Me.lblPart_description.StylePriority.UseFont = False
        Me.lblPart_description.Text = "Produktbenämning"
        Me.lblPart_description.WordWrap = False
        '
        'lblDescription_2
        '
        Me.lblDescription_2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDescription_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription_2.LocationFloat = New DevExpress.Utils.PointFloat(386.3749!, 74.60419!)
        Me.lblDescription_2.Name = "lblDescription_2"
        Me.lblDescription_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescription_2.SizeF = New System.Drawing.SizeF(390.6251!, 23.0!)
        Me.lblDescription_2.StylePriority.UseBorders = False
        Me.lblDescription_2.StylePriority.UseFont = False
        Me.lblDescription_2.Text = "Produktbenämning"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.9999999!, 97.60418!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(785.9998!, 2.083382!)
        '
        'lblPart_no_label
        '
        Me.lblPart_no_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPart_no_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_no_label.LocationFloat = New DevExpress.Utils.PointFloat(1.958283!, 99.68758!)
        Me.lblPart_no_label.Name = "lblPart_no_label"
        Me.lblPart_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no_label.SizeF = New System.Drawing.SizeF(112.5!, 22.91665!)
        Me.lblPart_no_label.StylePriority.UseBorders = False
        Me.lblPart_no_label.StylePriority.UseFont = False
        Me.lblPart_no_label.Text = "Artikelnr"
        '
        'lblCustomer_part_no_label
        '
        Me.lblCustomer_part_no_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomer_part_no_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_part_no_label.LocationFloat = New DevExpress.Utils.PointFloat(1.999847!, 145.6042!)
        Me.lblCustomer_part_no_label.Name = "lblCustomer_part_no_label"
        Me.lblCustomer_part_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_part_no_label.SizeF = New System.Drawing.SizeF(112.4584!, 32.37498!)
        Me.lblCustomer_part_no_label.StylePriority.UseBorders = False
        Me.lblCustomer_part_no_label.StylePriority.UseFont = False
        Me.lblCustomer_part_no_label.StylePriority.UseTextAlignment = False
        Me.lblCustomer_part_no_label.Text = "Kunds Artnr"
        Me.lblCustomer_part_no_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPart_no
        '
        Me.lblPart_no.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPart_no.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_no.LocationFloat = New DevExpress.Utils.PointFloat(114.4583!, 99.68758!)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no.SizeF = New System.Drawing.SizeF(662.5422!, 43.83328!)
        Me.lblPart_no.StylePriority.UseBorders = False
        Me.lblPart_no.StylePriority.UseFont = False
        Me.lblPart_no.StylePriority.UseTextAlignment = False
        Me.lblPart_no.Text = "Produktkod"
        Me.lblPart_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCustomer_part_no
        '
        Me.lblCustomer_part_no.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomer_part_no.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_part_no.LocationFloat = New DevExpress.Utils.PointFloat(114.4583!, 143.5209!)
        Me.lblCustomer_part_no.Name = "lblCustomer_part_no"
        Me.lblCustomer_part_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_part_no.SizeF = New System.Drawing.SizeF(662.5418!, 34.45834!)
        Me.lblCustomer_part_no.StylePriority.UseBorders = False
        Me.lblCustomer_part_no.StylePriority.UseFont = False
        Me.lblCustomer_part_no.StylePriority.UseTextAlignment = False
        Me.lblCustomer_part_no.Text = "Artikelinfo 1"
        Me.lblCustomer_part_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.9999999!, 177.9792!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(785.9999!, 2.083328!)
        '
        'XrLine4
        '
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(261.4999!, 180.1458!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.083344!, 38.85419!)
        '
        'XrLine5
        '
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(504.0832!, 180.0625!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(3.125!, 38.9375!)
        '
        'lblTo_nr_label
        '
        Me.lblTo_nr_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTo_nr_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo_nr_label.LocationFloat = New DevExpress.Utils.PointFloat(1.999855!, 180.1458!)
        Me.lblTo_nr_label.Name = "lblTo_nr_label"
        Me.lblTo_nr_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTo_nr_label.SizeF = New System.Drawing.SizeF(100.0!, 16.6667!)
        Me.lblTo_nr_label.StylePriority.UseBorders = False
        Me.lblTo_nr_label.StylePriority.UseFont = False
        Me.lblTo_nr_label.Text = "TO-nr"
        '
        'lblTo_nr
        '
        Me.lblTo_nr.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTo_nr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo_nr.LocationFloat = New DevExpress.Utils.PointFloat(1.999855!, 196.8125!)
        Me.lblTo_nr.Name = "lblTo_nr"
        Me.lblTo_nr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTo_nr.SizeF = New System.Drawing.SizeF(201.0833!, 16.75!)
        Me.lblTo_nr.StylePriority.UseBorders = False
        Me.lblTo_nr.StylePriority.UseFont = False
        Me.lblTo_nr.Text = "Tillv.nr"
        '
        'lblCustomer_order_nr_label
        '
        Me.lblCustomer_order_nr_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomer_order_nr_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_order_nr_label.LocationFloat = New DevExpress.Utils.PointFloat(264.5415!, 180.0626!)
        Me.lblCustomer_order_nr_label.Name = "lblCustomer_order_nr_label"
        Me.lblCustomer_order_nr_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_order_nr_label.SizeF = New System.Drawing.SizeF(100.0!, 16.66667!)
        Me.lblCustomer_order_nr_label.StylePriority.UseBorders = False
        Me.lblCustomer_order_nr_label.StylePriority.UseFont = False
        Me.lblCustomer_order_nr_label.Text = "Kundordernr"
        '
        'lblCustomer_order_nr
        '
        Me.lblCustomer_order_nr.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomer_order_nr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_order_nr.LocationFloat = New DevExpress.Utils.PointFloat(264.5415!, 196.7292!)
        Me.lblCustomer_order_nr.Name = "lblCustomer_order_nr"
        Me.lblCustomer_order_nr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_order_nr.SizeF = New System.Drawing.SizeF(181.1249!, 16.75!)
        Me.lblCustomer_order_nr.StylePriority.UseBorders = False
        Me.lblCustomer_order_nr.StylePriority.UseFont = False
        Me.lblCustomer_order_nr.Text = "Ert ordernr"
        '
        'lblWeek_done_label
        '
        Me.lblWeek_done_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblWeek_done_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeek_done_label.LocationFloat = New DevExpress.Utils.PointFloat(507.2083!, 180.0626!)
        Me.lblWeek_done_label.Name = "lblWeek_done_label"
        Me.lblWeek_done_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeek_done_label.SizeF = New System.Drawing.SizeF(100.0!, 16.66667!)
        Me.lblWeek_done_label.StylePriority.UseBorders = False
        Me.lblWeek_done_label.StylePriority.UseFont = False
        Me.lblWeek_done_label.Text = "Färdigv."
        '
        'lblWeek_done
        '
        Me.lblWeek_done.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblWeek_done.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeek_done.LocationFloat = New DevExpress.Utils.PointFloat(507.2083!, 196.7292!)
        Me.lblWeek_done.Name = "lblWeek_done"
        Me.lblWeek_done.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeek_done.SizeF = New System.Drawing.SizeF(151.8752!, 16.75!)
        Me.lblWeek_done.StylePriority.UseBorders = False
        Me.lblWeek_done.StylePriority.UseFont = False
        Me.lblWeek_done.Text = "Färdigvecka"
        '
        'lblTotal_amount_to_label
        '
        Me.lblTotal_amount_to_label.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTotal_amount_to_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_amount_to_label.LocationFloat = New DevExpress.Utils.PointFloat(658.0417!, 180.0626!)
        Me.lblTotal_amount_to_label.Name = "lblTotal_amount_to_label"
        Me.lblTotal_amount_to_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_amount_to_label.SizeF = New System.Drawing.SizeF(118.9584!, 16.66667!)
        Me.lblTotal_amount_to_label.StylePriority.UseBorders = False
        Me.lblTotal_amount_to_label.StylePriority.UseFont = False
        Me.lblTotal_amount_to_label.StylePriority.UseTextAlignment = False
        Me.lblTotal_amount_to_label.Text = "Totalt antal TO"
        Me.lblTotal_amount_to_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTotal_amount_to
        '
        Me.lblTotal_amount_to.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTotal_amount_to.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_amount_to.LocationFloat = New DevExpress.Utils.PointFloat(659.0834!, 196.7292!)
        Me.lblTotal_amount_to.Name = "lblTotal_amount_to"
        Me.lblTotal_amount_to.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_amount_to.SizeF = New System.Drawing.SizeF(117.9166!, 16.75!)
        Me.lblTotal_amount_to.StylePriority.UseBorders = False
        Me.lblTotal_amount_to.StylePriority.UseFont = False
        Me.lblTotal_amount_to.StylePriority.UseTextAlignment = False
        Me.lblTotal_amount_to.Text = "Budget antal"
        Me.lblTotal_amount_to.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fensavo_pallet_flag_warehouse
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 67, 4)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 1.0!
        Me.Version = "19.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' These fields must keep the names InitializeComponent assigns. Friend makes them reachable
    ''' from anywhere in this assembly.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Its 67 height matches the top value in Margins. The logo and the title both start at y 22
    ''' and are 45 high, so they end at 67, the bottom edge of this band.
    ''' </summary>
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    ''' <summary>
    ''' With the 67 top margin and the 4 bottom margin, 1169 - 71 = 1098 of the A4 height is left
    ''' for ReportHeader and the Detail rows.
    ''' </summary>
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Prints once, before the Detail rows. XrPanel1, 219 high, fills its 219.46 height.
    ''' </summary>
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    ''' <summary>
    ''' The image comes from a resource string through ComponentResourceManager. Squeeze shrinks a
    ''' larger image into the 101 by 45 box but does not enlarge a smaller one.
    ''' </summary>
    Friend WithEvents pbLogotype As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' BottomLeft alignment puts the title text at y 67, level with the logo's bottom. Its x of
    ''' 386.37 is the same as the description column in XrPanel1, and 386.37 + 400.63 = 787, the
    ''' right edge.
    ''' </summary>
    Friend WithEvents lblPallet_flag_wharehouse As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblCustomer_name_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescription_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_name As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' WordWrap False keeps a long name on one line instead of wrapping toward lblDescription_2
    ''' below.
    ''' </summary>
    Friend WithEvents lblPart_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescription_2 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Sits at y 97.6, where lblDescription_2 ends (74.6 + 23), just above the part number row at
    ''' 99.69.
    ''' </summary>
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPart_no_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_part_no_label As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Starts at 114.46, the label's 1.96 + 112.5. Its width of 662.54 ends at 777, the right edge
    ''' most labels share.
    ''' </summary>
    Friend WithEvents lblPart_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_part_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' These BackSlant lines are only 2 to 3 wide, so they act as near-vertical dividers. Each runs
    ''' down to 219, the panel bottom, just left of the columns at 264.54 and 507.21.
    ''' </summary>
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblTo_nr_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTo_nr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_order_nr_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_order_nr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeek_done_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeek_done As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' 658.04 + 118.96 = 777, the same right edge as lblReported_amount (597.83 + 179.17).
    ''' </summary>
    Friend WithEvents lblTotal_amount_to_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal_amount_to As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrPanel3 starts at y 122.5, exactly where this 122.5-high panel ends, so changing either
    ''' height means moving the other.
    ''' </summary>
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblReported_amount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReported_amount_label As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Placed at 58.19, where lblOperation_description ends (31.02 + 27.17).
    ''' </summary>
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblReport_signature_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReport_signature As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRegistered_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReport_date_label As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Ends at 125.92 (1.96 + 123.96), where lblRegistered_time begins on the same y of 83.19.
    ''' </summary>
    Friend WithEvents lblTransaction_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperation_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperation As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' It ends at 294.17 (122.5 + 171.67), which leaves about 17.3 of Detail's 311.46 height blank
    ''' below it.
    ''' </summary>
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblGoods_mark_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInfo_1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Its 104.87-high box ends at 164.37 (59.5 + 104.87), inside the 171.67 panel.
    ''' </summary>
    Friend WithEvents lblGoods_mark As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This empty 2.08-high sub-band only adds a small gap after each Detail row.
    ''' </summary>
    Friend WithEvents SubBand1 As DevExpress.XtraReports.UI.SubBand
End Class
