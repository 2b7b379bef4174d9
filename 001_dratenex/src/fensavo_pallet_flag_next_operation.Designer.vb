<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_pallet_flag_next_operation
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_pallet_flag_next_operation))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblProvider_info = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblNext_operation_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWeek_done_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblResource_group_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperation_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblResource_group = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperation = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWeek_done = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperation_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_date_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRegistered_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTransaction_time = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_signature = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReport_signature_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReported_amount = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReported_amount_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.pbLogotype = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblPallet_flag = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblCustomer_name_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescription_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescription_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblPart_no_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_part_no_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOur_part_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_part_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTo_nr_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTo_nr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCustomer_order_nr_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer_order_nr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_amount_to_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal_amount_to = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblWeek_start = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDivisor = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblProvider_info, Me.XrPanel3, Me.XrPanel2})
        Me.Detail.HeightF = 255.2605!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblProvider_info
        '
        Me.lblProvider_info.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblProvider_info.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProvider_info.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 196.6302!)
        Me.lblProvider_info.Name = "lblProvider_info"
        Me.lblProvider_info.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProvider_info.SizeF = New System.Drawing.SizeF(785.9583!, 55.37502!)
        Me.lblProvider_info.StylePriority.UseBorders = False
        Me.lblProvider_info.StylePriority.UseFont = False
        Me.lblProvider_info.StylePriority.UseTextAlignment = False
        Me.lblProvider_info.Text = "Other info 3"
        Me.lblProvider_info.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel3
        '
        Me.XrPanel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDivisor, Me.lblWeek_start, Me.lblNext_operation_label, Me.lblWeek_done_label, Me.XrLine10, Me.lblResource_group_label, Me.lblOperation_label, Me.lblResource_group, Me.lblOperation, Me.lblWeek_done})
        Me.XrPanel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 109.6354!)
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.SizeF = New System.Drawing.SizeF(786.9999!, 86.99481!)
        Me.XrPanel3.StylePriority.UseBorders = False
        '
        'lblNext_operation_label
        '
        Me.lblNext_operation_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblNext_operation_label.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNext_operation_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041698!, 1.364548!)
        Me.lblNext_operation_label.Name = "lblNext_operation_label"
        Me.lblNext_operation_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNext_operation_label.SizeF = New System.Drawing.SizeF(405.2132!, 23.00001!)
        Me.lblNext_operation_label.StylePriority.UseBorders = False
        Me.lblNext_operation_label.StylePriority.UseFont = False
        Me.lblNext_operation_label.Text = "Nästa operation"
        '
        'lblWeek_done_label
        '
        Me.lblWeek_done_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblWeek_done_label.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeek_done_label.LocationFloat = New DevExpress.Utils.PointFloat(407.2549!, 1.364548!)
        Me.lblWeek_done_label.Name = "lblWeek_done_label"
        Me.lblWeek_done_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeek_done_label.SizeF = New System.Drawing.SizeF(373.8282!, 22.99999!)
        Me.lblWeek_done_label.StylePriority.UseBorders = False
        Me.lblWeek_done_label.StylePriority.UseFont = False
        Me.lblWeek_done_label.StylePriority.UseTextAlignment = False
        Me.lblWeek_done_label.Text = "Start / Färdigv. nästa operation"
        Me.lblWeek_done_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine10
        '
        Me.XrLine10.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLine10.LineWidth = 2
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(1.000016!, 24.36455!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(785.0!, 2.833298!)
        Me.XrLine10.StylePriority.UseBorders = False
        '
        'lblResource_group_label
        '
        Me.lblResource_group_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblResource_group_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResource_group_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041695!, 27.19785!)
        Me.lblResource_group_label.Name = "lblResource_group_label"
        Me.lblResource_group_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResource_group_label.SizeF = New System.Drawing.SizeF(100.0!, 17.73!)
        Me.lblResource_group_label.StylePriority.UseBorders = False
        Me.lblResource_group_label.StylePriority.UseFont = False
        Me.lblResource_group_label.Text = "Resursgrupp"
        '
        'lblOperation_label
        '
        Me.lblOperation_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblOperation_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperation_label.LocationFloat = New DevExpress.Utils.PointFloat(200.854!, 27.19785!)
        Me.lblOperation_label.Name = "lblOperation_label"
        Me.lblOperation_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperation_label.SizeF = New System.Drawing.SizeF(100.0!, 17.73!)
        Me.lblOperation_label.StylePriority.UseBorders = False
        Me.lblOperation_label.StylePriority.UseFont = False
        Me.lblOperation_label.Text = "Operation"
        '
        'lblResource_group
        '
        Me.lblResource_group.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblResource_group.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResource_group.LocationFloat = New DevExpress.Utils.PointFloat(2.041698!, 44.92784!)
        Me.lblResource_group.Name = "lblResource_group"
        Me.lblResource_group.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResource_group.SizeF = New System.Drawing.SizeF(198.8123!, 39.72833!)
        Me.lblResource_group.StylePriority.UseBorders = False
        Me.lblResource_group.StylePriority.UseFont = False
        Me.lblResource_group.StylePriority.UseTextAlignment = False
        Me.lblResource_group.Text = "Resursgrupp"
        Me.lblResource_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblOperation
        '
        Me.lblOperation.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblOperation.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblOperation.LocationFloat = New DevExpress.Utils.PointFloat(200.854!, 44.9278!)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperation.SizeF = New System.Drawing.SizeF(206.4008!, 39.72838!)
        Me.lblOperation.StylePriority.UseBorders = False
        Me.lblOperation.StylePriority.UseFont = False
        Me.lblOperation.StylePriority.UseTextAlignment = False
        Me.lblOperation.Text = "Benämning"
        Me.lblOperation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblWeek_done
        '
        Me.lblWeek_done.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblWeek_done.Font = New System.Drawing.Font("Arial", 42.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeek_done.LocationFloat = New DevExpress.Utils.PointFloat(613.3749!, 27.19785!)
        Me.lblWeek_done.Name = "lblWeek_done"
        Me.lblWeek_done.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeek_done.SizeF = New System.Drawing.SizeF(167.7084!, 57.45834!)
        Me.lblWeek_done.StylePriority.UseBorders = False
        Me.lblWeek_done.StylePriority.UseFont = False
        Me.lblWeek_done.StylePriority.UseTextAlignment = False
        Me.lblWeek_done.Text = "16461"
        Me.lblWeek_done.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrPanel2
        '
        Me.XrPanel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel1, Me.lblOperation_description, Me.lblReport_date_label, Me.lblRegistered_time, Me.lblTransaction_time, Me.lblReport_signature, Me.lblReport_signature_label, Me.lblReported_amount, Me.lblReported_amount_label})
        Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.SizeF = New System.Drawing.SizeF(786.9999!, 109.6355!)
        Me.XrPanel2.StylePriority.UseBorders = False
        '
        'XrLine1
        '
        Me.XrLine1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.000017!, 45.33853!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(785.0!, 2.166676!)
        Me.XrLine1.StylePriority.UseBorders = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(2.041698!, 2.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 16.2552!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Operation"
        '
        'lblOperation_description
        '
        Me.lblOperation_description.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblOperation_description.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperation_description.LocationFloat = New DevExpress.Utils.PointFloat(2.041698!, 18.2552!)
        Me.lblOperation_description.Name = "lblOperation_description"
        Me.lblOperation_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperation_description.SizeF = New System.Drawing.SizeF(779.0416!, 27.08333!)
        Me.lblOperation_description.StylePriority.UseBorders = False
        Me.lblOperation_description.StylePriority.UseFont = False
        Me.lblOperation_description.Text = "Benämning"
        '
        'lblReport_date_label
        '
        Me.lblReport_date_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblReport_date_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_date_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041695!, 47.5052!)
        Me.lblReport_date_label.Name = "lblReport_date_label"
        Me.lblReport_date_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_date_label.SizeF = New System.Drawing.SizeF(262.5!, 23.0!)
        Me.lblReport_date_label.StylePriority.UseBorders = False
        Me.lblReport_date_label.StylePriority.UseFont = False
        Me.lblReport_date_label.Text = "Rapporteringsdatum"
        '
        'lblRegistered_time
        '
        Me.lblRegistered_time.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblRegistered_time.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistered_time.LocationFloat = New DevExpress.Utils.PointFloat(115.7135!, 84.21351!)
        Me.lblRegistered_time.Name = "lblRegistered_time"
        Me.lblRegistered_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRegistered_time.SizeF = New System.Drawing.SizeF(100.0!, 23.00001!)
        Me.lblRegistered_time.StylePriority.UseBorders = False
        Me.lblRegistered_time.StylePriority.UseFont = False
        Me.lblRegistered_time.Text = "Reg tid"
        '
        'lblTransaction_time
        '
        Me.lblTransaction_time.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTransaction_time.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransaction_time.LocationFloat = New DevExpress.Utils.PointFloat(2.041598!, 84.21352!)
        Me.lblTransaction_time.Name = "lblTransaction_time"
        Me.lblTransaction_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTransaction_time.SizeF = New System.Drawing.SizeF(113.6719!, 23.0!)
        Me.lblTransaction_time.StylePriority.UseBorders = False
        Me.lblTransaction_time.StylePriority.UseFont = False
        Me.lblTransaction_time.Text = "2016-12-30"
        '
        'lblReport_signature
        '
        Me.lblReport_signature.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblReport_signature.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_signature.LocationFloat = New DevExpress.Utils.PointFloat(264.5416!, 70.50523!)
        Me.lblReport_signature.Name = "lblReport_signature"
        Me.lblReport_signature.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_signature.SizeF = New System.Drawing.SizeF(100.0!, 36.70831!)
        Me.lblReport_signature.StylePriority.UseBorders = False
        Me.lblReport_signature.StylePriority.UseFont = False
        Me.lblReport_signature.StylePriority.UseTextAlignment = False
        Me.lblReport_signature.Text = "Sign"
        Me.lblReport_signature.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblReport_signature_label
        '
        Me.lblReport_signature_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblReport_signature_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_signature_label.LocationFloat = New DevExpress.Utils.PointFloat(264.5416!, 47.5052!)
        Me.lblReport_signature_label.Name = "lblReport_signature_label"
        Me.lblReport_signature_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReport_signature_label.SizeF = New System.Drawing.SizeF(134.375!, 23.0!)
        Me.lblReport_signature_label.StylePriority.UseBorders = False
        Me.lblReport_signature_label.StylePriority.UseFont = False
        Me.lblReport_signature_label.Text = "Rapp. sign."
        '
        'lblReported_amount
        '
        Me.lblReported_amount.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblReported_amount.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReported_amount.LocationFloat = New DevExpress.Utils.PointFloat(601.9166!, 65.23522!)
        Me.lblReported_amount.Name = "lblReported_amount"
        Me.lblReported_amount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReported_amount.SizeF = New System.Drawing.SizeF(179.1667!, 41.97832!)
        Me.lblReported_amount.StylePriority.UseBorders = False
        Me.lblReported_amount.StylePriority.UseFont = False
        Me.lblReported_amount.StylePriority.UseTextAlignment = False
        Me.lblReported_amount.Text = "tal produkter"
        Me.lblReported_amount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblReported_amount_label
        '
        Me.lblReported_amount_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblReported_amount_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReported_amount_label.LocationFloat = New DevExpress.Utils.PointFloat(663.1631!, 47.50522!)
        Me.lblReported_amount_label.Name = "lblReported_amount_label"
        Me.lblReported_amount_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReported_amount_label.SizeF = New System.Drawing.SizeF(117.92!, 17.73!)
        Me.lblReported_amount_label.StylePriority.UseBorders = False
        Me.lblReported_amount_label.StylePriority.UseFont = False
        Me.lblReported_amount_label.StylePriority.UseTextAlignment = False
        Me.lblReported_amount_label.Text = "Rapp. antal"
        Me.lblReported_amount_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pbLogotype, Me.lblPallet_flag})
        Me.TopMargin.HeightF = 67.08333!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pbLogotype
        '
        Me.pbLogotype.Image = CType(resources.GetObject("pbLogotype.Image"), System.Drawing.Image)
        Me.pbLogotype.LocationFloat = New DevExpress.Utils.PointFloat(0.04166365!, 22.08333!)
        Me.pbLogotype.Name = "pbLogotype"
        Me.pbLogotype.SizeF = New System.Drawing.SizeF(101.0!, 45.0!)
        Me.pbLogotype.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'lblPallet_flag
        '
        Me.lblPallet_flag.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPallet_flag.LocationFloat = New DevExpress.Utils.PointFloat(376.3541!, 22.08333!)
        Me.lblPallet_flag.Name = "lblPallet_flag"
        Me.lblPallet_flag.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPallet_flag.SizeF = New System.Drawing.SizeF(410.6459!, 45.0!)
        Me.lblPallet_flag.StylePriority.UseFont = False
        Me.lblPallet_flag.StylePriority.UseTextAlignment = False
        Me.lblPallet_flag.Text = "PALLFLAGGA"
        Me.lblPallet_flag.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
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
        Me.ReportHeader.HeightF = 213.2083!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCustomer_name_label, Me.lblCustomer_name, Me.lblDescription_label, Me.lblPart_description, Me.lblDescription_2, Me.XrLine2, Me.lblPart_no_label, Me.lblCustomer_part_no_label, Me.lblOur_part_no, Me.lblCustomer_part_no, Me.lblTo_nr_label, Me.lblTo_nr, Me.XrLine3, Me.lblCustomer_order_nr_label, Me.lblCustomer_order_nr, Me.lblTotal_amount_to_label, Me.lblTotal_amount_to, Me.XrLine4, Me.XrLine5})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(786.9999!, 212.0414!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'lblCustomer_name_label
        '
        Me.lblCustomer_name_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCustomer_name_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_name_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041675!, 10.0!)
        Me.lblCustomer_name_label.Name = "lblCustomer_name_label"
        Me.lblCustomer_name_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_name_label.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblCustomer_name_label.StylePriority.UseBorders = False
        Me.lblCustomer_name_label.StylePriority.UseFont = False
        Me.lblCustomer_name_label.Text = "Kundnamn"
        '
        'lblCustomer_name
        '
        Me.lblCustomer_name.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCustomer_name.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_name.LocationFloat = New DevExpress.Utils.PointFloat(2.041595!, 32.99999!)
        Me.lblCustomer_name.Name = "lblCustomer_name"
        Me.lblCustomer_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_name.SizeF = New System.Drawing.SizeF(374.3125!, 38.625!)
        Me.lblCustomer_name.StylePriority.UseBorders = False
        Me.lblCustomer_name.StylePriority.UseFont = False
        Me.lblCustomer_name.Text = "Kundnamn"
        '
        'lblDescription_label
        '
        Me.lblDescription_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblDescription_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription_label.LocationFloat = New DevExpress.Utils.PointFloat(376.3541!, 10.00001!)
        Me.lblDescription_label.Name = "lblDescription_label"
        Me.lblDescription_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescription_label.SizeF = New System.Drawing.SizeF(100.0!, 22.99999!)
        Me.lblDescription_label.StylePriority.UseBorders = False
        Me.lblDescription_label.StylePriority.UseFont = False
        Me.lblDescription_label.Text = "Benämning"
        '
        'lblPart_description
        '
        Me.lblPart_description.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblPart_description.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_description.LocationFloat = New DevExpress.Utils.PointFloat(376.3541!, 32.99999!)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_description.SizeF = New System.Drawing.SizeF(400.646!, 38.62503!)
        Me.lblPart_description.StylePriority.UseBorders = False
        Me.lblPart_description.StylePriority.UseFont = False
        Me.lblPart_description.Text = "Produktbenämning"
        Me.lblPart_description.WordWrap = False
        '
        'lblDescription_2
        '
        Me.lblDescription_2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblDescription_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription_2.LocationFloat = New DevExpress.Utils.PointFloat(376.3541!, 71.62501!)
        Me.lblDescription_2.Name = "lblDescription_2"
        Me.lblDescription_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescription_2.SizeF = New System.Drawing.SizeF(400.646!, 23.0!)
        Me.lblDescription_2.StylePriority.UseBorders = False
        Me.lblDescription_2.StylePriority.UseFont = False
        Me.lblDescription_2.Text = "Produktbenämning"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 94.62503!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(786.0!, 2.0!)
        '
        'lblPart_no_label
        '
        Me.lblPart_no_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblPart_no_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_no_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041698!, 96.62502!)
        Me.lblPart_no_label.Name = "lblPart_no_label"
        Me.lblPart_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no_label.SizeF = New System.Drawing.SizeF(112.5!, 46.0!)
        Me.lblPart_no_label.StylePriority.UseBorders = False
        Me.lblPart_no_label.StylePriority.UseFont = False
        Me.lblPart_no_label.StylePriority.UseTextAlignment = False
        Me.lblPart_no_label.Text = "Artikelnr"
        Me.lblPart_no_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCustomer_part_no_label
        '
        Me.lblCustomer_part_no_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCustomer_part_no_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_part_no_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041698!, 142.625!)
        Me.lblCustomer_part_no_label.Name = "lblCustomer_part_no_label"
        Me.lblCustomer_part_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_part_no_label.SizeF = New System.Drawing.SizeF(112.5!, 32.29167!)
        Me.lblCustomer_part_no_label.StylePriority.UseBorders = False
        Me.lblCustomer_part_no_label.StylePriority.UseFont = False
        Me.lblCustomer_part_no_label.StylePriority.UseTextAlignment = False
        Me.lblCustomer_part_no_label.Text = "Kunds Artnr"
        Me.lblCustomer_part_no_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOur_part_no
        '
        Me.lblOur_part_no.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblOur_part_no.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOur_part_no.LocationFloat = New DevExpress.Utils.PointFloat(114.5417!, 96.62501!)
        Me.lblOur_part_no.Name = "lblOur_part_no"
        Me.lblOur_part_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOur_part_no.SizeF = New System.Drawing.SizeF(666.5416!, 45.99998!)
        Me.lblOur_part_no.StylePriority.UseBorders = False
        Me.lblOur_part_no.StylePriority.UseFont = False
        Me.lblOur_part_no.StylePriority.UseTextAlignment = False
        Me.lblOur_part_no.Text = "Part no"
        Me.lblOur_part_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomer_part_no
        '
        Me.lblCustomer_part_no.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCustomer_part_no.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_part_no.LocationFloat = New DevExpress.Utils.PointFloat(114.5417!, 142.625!)
        Me.lblCustomer_part_no.Name = "lblCustomer_part_no"
        Me.lblCustomer_part_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_part_no.SizeF = New System.Drawing.SizeF(666.5414!, 32.29164!)
        Me.lblCustomer_part_no.StylePriority.UseBorders = False
        Me.lblCustomer_part_no.StylePriority.UseFont = False
        Me.lblCustomer_part_no.StylePriority.UseTextAlignment = False
        Me.lblCustomer_part_no.Text = "Customer part no"
        Me.lblCustomer_part_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTo_nr_label
        '
        Me.lblTo_nr_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTo_nr_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo_nr_label.LocationFloat = New DevExpress.Utils.PointFloat(2.041695!, 177.0!)
        Me.lblTo_nr_label.Name = "lblTo_nr_label"
        Me.lblTo_nr_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTo_nr_label.SizeF = New System.Drawing.SizeF(100.0!, 16.75!)
        Me.lblTo_nr_label.StylePriority.UseBorders = False
        Me.lblTo_nr_label.StylePriority.UseFont = False
        Me.lblTo_nr_label.Text = "TO-nr"
        '
        'lblTo_nr
        '
        Me.lblTo_nr.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTo_nr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo_nr.LocationFloat = New DevExpress.Utils.PointFloat(2.041695!, 193.75!)
        Me.lblTo_nr.Name = "lblTo_nr"
        Me.lblTo_nr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTo_nr.SizeF = New System.Drawing.SizeF(201.0833!, 16.75!)
        Me.lblTo_nr.StylePriority.UseBorders = False
        Me.lblTo_nr.StylePriority.UseFont = False
        Me.lblTo_nr.Text = "Tillv.nr"
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 174.9167!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(785.9999!, 2.083328!)
        '
        'lblCustomer_order_nr_label
        '
        Me.lblCustomer_order_nr_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCustomer_order_nr_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_order_nr_label.LocationFloat = New DevExpress.Utils.PointFloat(263.5417!, 177.0!)
        Me.lblCustomer_order_nr_label.Name = "lblCustomer_order_nr_label"
        Me.lblCustomer_order_nr_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_order_nr_label.SizeF = New System.Drawing.SizeF(100.0!, 16.75!)
        Me.lblCustomer_order_nr_label.StylePriority.UseBorders = False
        Me.lblCustomer_order_nr_label.StylePriority.UseFont = False
        Me.lblCustomer_order_nr_label.Text = "Kundordernr"
        '
        'lblCustomer_order_nr
        '
        Me.lblCustomer_order_nr.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblCustomer_order_nr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer_order_nr.LocationFloat = New DevExpress.Utils.PointFloat(263.5417!, 193.75!)
        Me.lblCustomer_order_nr.Name = "lblCustomer_order_nr"
        Me.lblCustomer_order_nr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomer_order_nr.SizeF = New System.Drawing.SizeF(190.625!, 16.75!)
        Me.lblCustomer_order_nr.StylePriority.UseBorders = False
        Me.lblCustomer_order_nr.StylePriority.UseFont = False
        Me.lblCustomer_order_nr.Text = "Ert ordernr"
        '
        'lblTotal_amount_to_label
        '
        Me.lblTotal_amount_to_label.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTotal_amount_to_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_amount_to_label.LocationFloat = New DevExpress.Utils.PointFloat(632.1248!, 177.0!)
        Me.lblTotal_amount_to_label.Name = "lblTotal_amount_to_label"
        Me.lblTotal_amount_to_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_amount_to_label.SizeF = New System.Drawing.SizeF(148.9583!, 16.75!)
        Me.lblTotal_amount_to_label.StylePriority.UseBorders = False
        Me.lblTotal_amount_to_label.StylePriority.UseFont = False
        Me.lblTotal_amount_to_label.StylePriority.UseTextAlignment = False
        Me.lblTotal_amount_to_label.Text = "Totalt antal TO"
        Me.lblTotal_amount_to_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTotal_amount_to
        '
        Me.lblTotal_amount_to.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTotal_amount_to.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_amount_to.LocationFloat = New DevExpress.Utils.PointFloat(632.1248!, 193.75!)
        Me.lblTotal_amount_to.Name = "lblTotal_amount_to"
        Me.lblTotal_amount_to.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal_amount_to.SizeF = New System.Drawing.SizeF(148.9583!, 16.75!)
        Me.lblTotal_amount_to.StylePriority.UseBorders = False
        Me.lblTotal_amount_to.StylePriority.UseFont = False
        Me.lblTotal_amount_to.StylePriority.UseTextAlignment = False
        Me.lblTotal_amount_to.Text = "Budget antal"
        Me.lblTotal_amount_to.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine4
        '
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(261.4583!, 177.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.083344!, 35.0414!)
        '
        'XrLine5
        '
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(527.0832!, 177.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(3.125!, 35.0414!)
        '
        'lblWeek_start
        '
        Me.lblWeek_start.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblWeek_start.Font = New System.Drawing.Font("Arial", 42.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeek_start.LocationFloat = New DevExpress.Utils.PointFloat(407.2549!, 29.53646!)
        Me.lblWeek_start.Name = "lblWeek_start"
        Me.lblWeek_start.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeek_start.SizeF = New System.Drawing.SizeF(179.1667!, 57.45834!)
        Me.lblWeek_start.StylePriority.UseBorders = False
        Me.lblWeek_start.StylePriority.UseFont = False
        Me.lblWeek_start.StylePriority.UseTextAlignment = False
        Me.lblWeek_start.Text = "16461"
        Me.lblWeek_start.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'lblDivisor
        '
        Me.lblDivisor.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblDivisor.Font = New System.Drawing.Font("Arial", 42.0!, System.Drawing.FontStyle.Bold)
        Me.lblDivisor.LocationFloat = New DevExpress.Utils.PointFloat(586.4216!, 29.53646!)
        Me.lblDivisor.Name = "lblDivisor"
        Me.lblDivisor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDivisor.SizeF = New System.Drawing.SizeF(26.95337!, 55.11977!)
        Me.lblDivisor.StylePriority.UseBorders = False
        Me.lblDivisor.StylePriority.UseFont = False
        Me.lblDivisor.StylePriority.UseTextAlignment = False
        Me.lblDivisor.Text = "/"
        Me.lblDivisor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'fensavo_pallet_flag_next_operation
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 67, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 1.0!
        Me.Version = "18.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents pbLogotype As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblPallet_flag As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeek_done As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblResource_group As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperation_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblResource_group_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeek_done_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNext_operation_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblCustomer_name_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescription_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescription_2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPart_no_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_part_no_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOur_part_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_part_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTo_nr_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTo_nr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCustomer_order_nr_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_order_nr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal_amount_to_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal_amount_to As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperation_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReport_date_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRegistered_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTransaction_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReport_signature As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReport_signature_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReported_amount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReported_amount_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblProvider_info As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDivisor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeek_start As DevExpress.XtraReports.UI.XRLabel
End Class
