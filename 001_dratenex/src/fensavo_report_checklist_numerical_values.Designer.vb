<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_checklist_numerical_values
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Basic Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Basic Designer
    'It can be modified using the Visual Basic Designer.  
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_checklist_numerical_values))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblDrawing_number_selection = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_list = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZone = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDepartment = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblParts = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghDetailHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSignature = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFinished_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNominal_value = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWork_order = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLower_resonable_limit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUpper_limit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLower_limit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValue = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUpper_reasonable_limit = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghDrawingNumber = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMeasure_position = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDrawing_number = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.gfSummary = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMax_value = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOutside_lower_tolerance = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCPK = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAverage = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOutside_upper_tolerance = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMedian = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStandard_deviation = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblQuantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMin_value = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 39.43672!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel13, Me.XrLabel2, Me.XrLabel12, Me.XrLabel3, Me.XrLabel1, Me.XrLabel5, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel4})
        Me.Detail.HeightF = 26.79176!
        Me.Detail.Name = "Detail"
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("finished_date", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrLabel13
        '
        Me.XrLabel13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[employee_no]")})
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(401.9398!, 0.0!)
        Me.XrLabel13.Multiline = True
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(69.23752!, 23.0!)
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[finished_date]")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(10.00025!, 0.0!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(176.3146!, 23.0!)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[nominal_value]")})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(709.4831!, 0.0!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(98.2381!, 23.0!)
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "XrLabel7"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[work_order_no]")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(286.3148!, 0.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(115.625!, 23.0!)
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[machine_id]")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(186.3148!, 0.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[upper_reasonable_limit]")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(943.9293!, 0.0!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(148.8868!, 23.0!)
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lower_reasonable_limit]")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(473.511!, 0.0!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(146.285!, 23.0!)
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lower_limit]")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(622.6201!, 0.0!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(86.86298!, 23.0!)
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[entered_value_double]")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(807.7213!, 0.0!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(58.08282!, 23.0!)
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[upper_limit]")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(865.8043!, 0.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(78.125!, 23.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblCreated_date, Me.lblTitle, Me.XrPageInfo1, Me.XrPictureBox1, Me.lblCompany, Me.lblTitle_extra})
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54166!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083351!)
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(622.6201!, 0.0!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(476.3796!, 17.79166!)
        Me.lblCreated_date.StylePriority.UseFont = False
        Me.lblCreated_date.StylePriority.UseTextAlignment = False
        Me.lblCreated_date.Text = "2015-08-17 11:25:33"
        Me.lblCreated_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 37.99998!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1089.0!, 36.54169!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "checklist numerical values"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(695.1501!, 74.54165!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(403.8497!, 23.00003!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        'lblTitle_extra
        '
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(362.2086!, 17.79164!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(736.7914!, 20.20836!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghHeaders
        '
        Me.ghHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDrawing_number_selection, Me.lblMachine_list, Me.lblZone, Me.XrLine4, Me.lblDepartment, Me.lblCategory, Me.lblDate, Me.lblParts, Me.lblWo})
        Me.ghHeaders.HeightF = 157.0238!
        Me.ghHeaders.Level = 2
        Me.ghHeaders.Name = "ghHeaders"
        '
        'lblDrawing_number_selection
        '
        Me.lblDrawing_number_selection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDrawing_number_selection.LocationFloat = New DevExpress.Utils.PointFloat(10.00036!, 125.0!)
        Me.lblDrawing_number_selection.Name = "lblDrawing_number_selection"
        Me.lblDrawing_number_selection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDrawing_number_selection.SizeF = New System.Drawing.SizeF(1082.816!, 24.99989!)
        Me.lblDrawing_number_selection.StylePriority.UseFont = False
        Me.lblDrawing_number_selection.StylePriority.UseTextAlignment = False
        Me.lblDrawing_number_selection.Text = "Drawing: ?-?"
        Me.lblDrawing_number_selection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMachine_list
        '
        Me.lblMachine_list.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine_list.LocationFloat = New DevExpress.Utils.PointFloat(388.6483!, 50.00005!)
        Me.lblMachine_list.Name = "lblMachine_list"
        Me.lblMachine_list.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_list.SizeF = New System.Drawing.SizeF(391.3513!, 24.9999!)
        Me.lblMachine_list.StylePriority.UseFont = False
        Me.lblMachine_list.StylePriority.UseTextAlignment = False
        Me.lblMachine_list.Text = "Maskin: 100 - B200"
        Me.lblMachine_list.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblZone.LocationFloat = New DevExpress.Utils.PointFloat(10.00021!, 50.00006!)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZone.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblZone.StylePriority.UseFont = False
        Me.lblZone.StylePriority.UseTextAlignment = False
        Me.lblZone.Text = "Zone: tre - fem"
        Me.lblZone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-06!, 149.9998!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1109.0!, 2.232071!)
        '
        'lblDepartment
        '
        Me.lblDepartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDepartment.LocationFloat = New DevExpress.Utils.PointFloat(10.00021!, 25.00003!)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDepartment.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblDepartment.StylePriority.UseFont = False
        Me.lblDepartment.StylePriority.UseTextAlignment = False
        Me.lblDepartment.Text = "Department: Dep1 - Dep3"
        Me.lblDepartment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCategory.LocationFloat = New DevExpress.Utils.PointFloat(388.6483!, 25.00002!)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCategory.SizeF = New System.Drawing.SizeF(391.3513!, 24.9999!)
        Me.lblCategory.StylePriority.UseFont = False
        Me.lblCategory.StylePriority.UseTextAlignment = False
        Me.lblCategory.Text = "Category: Cat1 - Cat5"
        Me.lblCategory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(10.00021!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(769.9994!, 24.9999!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblParts
        '
        Me.lblParts.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblParts.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 100.0001!)
        Me.lblParts.Name = "lblParts"
        Me.lblParts.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblParts.SizeF = New System.Drawing.SizeF(1082.816!, 24.99989!)
        Me.lblParts.StylePriority.UseFont = False
        Me.lblParts.StylePriority.UseTextAlignment = False
        Me.lblParts.Text = "Part: ? - ?"
        Me.lblParts.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWo
        '
        Me.lblWo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblWo.LocationFloat = New DevExpress.Utils.PointFloat(10.00025!, 75.00006!)
        Me.lblWo.Name = "lblWo"
        Me.lblWo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWo.SizeF = New System.Drawing.SizeF(1082.816!, 25.0!)
        Me.lblWo.StylePriority.UseFont = False
        Me.lblWo.StylePriority.UseTextAlignment = False
        Me.lblWo.Text = "Work order: ? - ?"
        Me.lblWo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ghDetailHeaders
        '
        Me.ghDetailHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSignature, Me.lblFinished_date, Me.lblNominal_value, Me.lblWork_order, Me.lblLower_resonable_limit, Me.lblUpper_limit, Me.lblMachine_id, Me.lblLower_limit, Me.lblValue, Me.lblUpper_reasonable_limit, Me.XrLine2})
        Me.ghDetailHeaders.HeightF = 25.23214!
        Me.ghDetailHeaders.Name = "ghDetailHeaders"
        Me.ghDetailHeaders.RepeatEveryPage = True
        '
        'lblSignature
        '
        Me.lblSignature.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblSignature.LocationFloat = New DevExpress.Utils.PointFloat(401.9398!, 6.357829E-05!)
        Me.lblSignature.Name = "lblSignature"
        Me.lblSignature.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSignature.SizeF = New System.Drawing.SizeF(69.23752!, 22.99998!)
        Me.lblSignature.StylePriority.UseFont = False
        Me.lblSignature.StylePriority.UseTextAlignment = False
        Me.lblSignature.Text = "signature"
        Me.lblSignature.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFinished_date
        '
        Me.lblFinished_date.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblFinished_date.LocationFloat = New DevExpress.Utils.PointFloat(10.00029!, 3.178914E-05!)
        Me.lblFinished_date.Name = "lblFinished_date"
        Me.lblFinished_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFinished_date.SizeF = New System.Drawing.SizeF(115.625!, 22.99998!)
        Me.lblFinished_date.StylePriority.UseFont = False
        Me.lblFinished_date.StylePriority.UseTextAlignment = False
        Me.lblFinished_date.Text = "finished date"
        Me.lblFinished_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNominal_value
        '
        Me.lblNominal_value.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblNominal_value.LocationFloat = New DevExpress.Utils.PointFloat(709.4831!, 3.178914E-05!)
        Me.lblNominal_value.Name = "lblNominal_value"
        Me.lblNominal_value.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNominal_value.SizeF = New System.Drawing.SizeF(98.23816!, 23.0!)
        Me.lblNominal_value.StylePriority.UseFont = False
        Me.lblNominal_value.StylePriority.UseTextAlignment = False
        Me.lblNominal_value.Text = "nominal value"
        Me.lblNominal_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblWork_order
        '
        Me.lblWork_order.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblWork_order.LocationFloat = New DevExpress.Utils.PointFloat(286.3148!, 3.178914E-05!)
        Me.lblWork_order.Name = "lblWork_order"
        Me.lblWork_order.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWork_order.SizeF = New System.Drawing.SizeF(115.625!, 22.99998!)
        Me.lblWork_order.StylePriority.UseFont = False
        Me.lblWork_order.StylePriority.UseTextAlignment = False
        Me.lblWork_order.Text = "work order"
        Me.lblWork_order.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLower_resonable_limit
        '
        Me.lblLower_resonable_limit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblLower_resonable_limit.LocationFloat = New DevExpress.Utils.PointFloat(471.1772!, 0.0!)
        Me.lblLower_resonable_limit.Name = "lblLower_resonable_limit"
        Me.lblLower_resonable_limit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLower_resonable_limit.SizeF = New System.Drawing.SizeF(151.443!, 23.0!)
        Me.lblLower_resonable_limit.StylePriority.UseFont = False
        Me.lblLower_resonable_limit.StylePriority.UseTextAlignment = False
        Me.lblLower_resonable_limit.Text = "lower reasonable limit"
        Me.lblLower_resonable_limit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUpper_limit
        '
        Me.lblUpper_limit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUpper_limit.LocationFloat = New DevExpress.Utils.PointFloat(865.8043!, 0.0!)
        Me.lblUpper_limit.Name = "lblUpper_limit"
        Me.lblUpper_limit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUpper_limit.SizeF = New System.Drawing.SizeF(78.125!, 23.0!)
        Me.lblUpper_limit.StylePriority.UseFont = False
        Me.lblUpper_limit.StylePriority.UseTextAlignment = False
        Me.lblUpper_limit.Text = "upper limit"
        Me.lblUpper_limit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachine_id.LocationFloat = New DevExpress.Utils.PointFloat(186.3148!, 0.0!)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMachine_id.SizeF = New System.Drawing.SizeF(99.99998!, 22.99998!)
        Me.lblMachine_id.StylePriority.UseFont = False
        Me.lblMachine_id.StylePriority.UseTextAlignment = False
        Me.lblMachine_id.Text = "machine"
        Me.lblMachine_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLower_limit
        '
        Me.lblLower_limit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblLower_limit.LocationFloat = New DevExpress.Utils.PointFloat(622.6201!, 0.0!)
        Me.lblLower_limit.Name = "lblLower_limit"
        Me.lblLower_limit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLower_limit.SizeF = New System.Drawing.SizeF(86.86298!, 23.0!)
        Me.lblLower_limit.StylePriority.UseFont = False
        Me.lblLower_limit.StylePriority.UseTextAlignment = False
        Me.lblLower_limit.Text = "lower limit"
        Me.lblLower_limit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblValue
        '
        Me.lblValue.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblValue.LocationFloat = New DevExpress.Utils.PointFloat(807.7213!, 0.0!)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValue.SizeF = New System.Drawing.SizeF(58.08307!, 23.0!)
        Me.lblValue.StylePriority.UseFont = False
        Me.lblValue.StylePriority.UseTextAlignment = False
        Me.lblValue.Text = "value"
        Me.lblValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUpper_reasonable_limit
        '
        Me.lblUpper_reasonable_limit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblUpper_reasonable_limit.LocationFloat = New DevExpress.Utils.PointFloat(943.9293!, 0.0!)
        Me.lblUpper_reasonable_limit.Name = "lblUpper_reasonable_limit"
        Me.lblUpper_reasonable_limit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUpper_reasonable_limit.SizeF = New System.Drawing.SizeF(148.8868!, 23.0!)
        Me.lblUpper_reasonable_limit.StylePriority.UseFont = False
        Me.lblUpper_reasonable_limit.StylePriority.UseTextAlignment = False
        Me.lblUpper_reasonable_limit.Text = "upper reasonable limit"
        Me.lblUpper_reasonable_limit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-06!, 22.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.232138!)
        '
        'ghDrawingNumber
        '
        Me.ghDrawingNumber.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.lblPart_no, Me.lblMeasure_position, Me.lblDrawing_number, Me.XrLabel10, Me.XrLabel9})
        Me.ghDrawingNumber.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("drawing_number", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("measure_position", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("part_no", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghDrawingNumber.HeightF = 36.19642!
        Me.ghDrawingNumber.KeepTogether = True
        Me.ghDrawingNumber.Level = 1
        Me.ghDrawingNumber.Name = "ghDrawingNumber"
        Me.ghDrawingNumber.RepeatEveryPage = True
        '
        'XrLabel11
        '
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_no]")})
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(578.2059!, 9.999984!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(520.7941!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel10"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPart_no
        '
        Me.lblPart_no.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPart_no.LocationFloat = New DevExpress.Utils.PointFloat(504.033!, 9.999984!)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_no.SizeF = New System.Drawing.SizeF(74.173!, 22.99998!)
        Me.lblPart_no.StylePriority.UseFont = False
        Me.lblPart_no.StylePriority.UseTextAlignment = False
        Me.lblPart_no.Text = "part no"
        Me.lblPart_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMeasure_position
        '
        Me.lblMeasure_position.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMeasure_position.LocationFloat = New DevExpress.Utils.PointFloat(301.6994!, 10.0!)
        Me.lblMeasure_position.Name = "lblMeasure_position"
        Me.lblMeasure_position.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMeasure_position.SizeF = New System.Drawing.SizeF(124.173!, 22.99998!)
        Me.lblMeasure_position.StylePriority.UseFont = False
        Me.lblMeasure_position.StylePriority.UseTextAlignment = False
        Me.lblMeasure_position.Text = "measure position:"
        Me.lblMeasure_position.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDrawing_number
        '
        Me.lblDrawing_number.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDrawing_number.LocationFloat = New DevExpress.Utils.PointFloat(7.975101!, 10.0!)
        Me.lblDrawing_number.Name = "lblDrawing_number"
        Me.lblDrawing_number.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDrawing_number.SizeF = New System.Drawing.SizeF(124.173!, 22.99998!)
        Me.lblDrawing_number.StylePriority.UseFont = False
        Me.lblDrawing_number.StylePriority.UseTextAlignment = False
        Me.lblDrawing_number.Text = "drawing number:"
        Me.lblDrawing_number.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[measure_position]")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(425.8725!, 10.00003!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(78.16043!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[drawing_number]")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(132.1481!, 10.00003!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(169.5513!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'gfSummary
        '
        Me.gfSummary.HeightF = 14.73618!
        Me.gfSummary.Name = "gfSummary"
        '
        'XrLabel21
        '
        Me.XrLabel21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum(iif(ToDouble([entered_value_double]) > [upper_limit], 1 , 0))")})
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(160.7917!, 58.23217!)
        Me.XrLabel21.Multiline = True
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(83.82092!, 23.0!)
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel21.Summary = XrSummary1
        Me.XrLabel21.Text = "XrLabel14"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum(iif(ToDouble([entered_value_double]) < [lower_limit], 1 , 0))")})
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(160.7917!, 35.23215!)
        Me.XrLabel20.Multiline = True
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(83.82092!, 23.0!)
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = XrSummary2
        Me.XrLabel20.Text = "XrLabel14"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumMax([entered_value_double])")})
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(609.6521!, 35.23215!)
        Me.XrLabel18.Multiline = True
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(69.23753!, 23.0!)
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel18.Summary = XrSummary3
        Me.XrLabel18.Text = "XrLabel14"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel17
        '
        Me.XrLabel17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumMin([entered_value_double])")})
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(609.6521!, 12.23214!)
        Me.XrLabel17.Multiline = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(69.23753!, 23.0!)
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel17.Summary = XrSummary4
        Me.XrLabel17.Text = "XrLabel14"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel16
        '
        Me.XrLabel16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumMedian([entered_value_double])")})
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(368.6064!, 35.23209!)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(82.29166!, 23.0!)
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = XrSummary5
        Me.XrLabel16.Text = "XrLabel14"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel16.TextFormatString = "{0:n2}"
        '
        'XrLabel15
        '
        Me.XrLabel15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumAvg([entered_value_double])")})
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(368.6064!, 12.23214!)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(82.29166!, 23.0!)
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = XrSummary6
        Me.XrLabel15.Text = "XrLabel14"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel15.TextFormatString = "{0:n2}"
        '
        'XrLabel14
        '
        Me.XrLabel14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumCount([entered_value])")})
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(160.7917!, 12.23207!)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(83.82091!, 23.0!)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel14.Summary = XrSummary7
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMax_value
        '
        Me.lblMax_value.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMax_value.LocationFloat = New DevExpress.Utils.PointFloat(540.4146!, 35.23215!)
        Me.lblMax_value.Name = "lblMax_value"
        Me.lblMax_value.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMax_value.SizeF = New System.Drawing.SizeF(69.23752!, 22.99998!)
        Me.lblMax_value.StylePriority.UseFont = False
        Me.lblMax_value.StylePriority.UseTextAlignment = False
        Me.lblMax_value.Text = "max value"
        Me.lblMax_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOutside_lower_tolerance
        '
        Me.lblOutside_lower_tolerance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblOutside_lower_tolerance.LocationFloat = New DevExpress.Utils.PointFloat(10.00036!, 35.23215!)
        Me.lblOutside_lower_tolerance.Name = "lblOutside_lower_tolerance"
        Me.lblOutside_lower_tolerance.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOutside_lower_tolerance.SizeF = New System.Drawing.SizeF(150.7913!, 23.0!)
        Me.lblOutside_lower_tolerance.StylePriority.UseFont = False
        Me.lblOutside_lower_tolerance.StylePriority.UseTextAlignment = False
        Me.lblOutside_lower_tolerance.Text = "outside lower tolerance"
        Me.lblOutside_lower_tolerance.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCPK
        '
        Me.lblCPK.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCPK.LocationFloat = New DevExpress.Utils.PointFloat(810.5961!, 58.23217!)
        Me.lblCPK.Name = "lblCPK"
        Me.lblCPK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCPK.SizeF = New System.Drawing.SizeF(55.20831!, 23.0!)
        Me.lblCPK.StylePriority.UseFont = False
        Me.lblCPK.StylePriority.UseTextAlignment = False
        Me.lblCPK.Text = "CPK"
        Me.lblCPK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblAverage
        '
        Me.lblAverage.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblAverage.LocationFloat = New DevExpress.Utils.PointFloat(286.3147!, 12.23214!)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAverage.SizeF = New System.Drawing.SizeF(82.29166!, 22.99998!)
        Me.lblAverage.StylePriority.UseFont = False
        Me.lblAverage.StylePriority.UseTextAlignment = False
        Me.lblAverage.Text = "average"
        Me.lblAverage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblOutside_upper_tolerance
        '
        Me.lblOutside_upper_tolerance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblOutside_upper_tolerance.LocationFloat = New DevExpress.Utils.PointFloat(10.23266!, 58.23217!)
        Me.lblOutside_upper_tolerance.Name = "lblOutside_upper_tolerance"
        Me.lblOutside_upper_tolerance.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOutside_upper_tolerance.SizeF = New System.Drawing.SizeF(150.559!, 23.0!)
        Me.lblOutside_upper_tolerance.StylePriority.UseFont = False
        Me.lblOutside_upper_tolerance.StylePriority.UseTextAlignment = False
        Me.lblOutside_upper_tolerance.Text = "outside upper tolerance"
        Me.lblOutside_upper_tolerance.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCP
        '
        Me.lblCP.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCP.LocationFloat = New DevExpress.Utils.PointFloat(818.6788!, 35.23215!)
        Me.lblCP.Name = "lblCP"
        Me.lblCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCP.SizeF = New System.Drawing.SizeF(47.12531!, 23.0!)
        Me.lblCP.StylePriority.UseFont = False
        Me.lblCP.StylePriority.UseTextAlignment = False
        Me.lblCP.Text = "CP"
        Me.lblCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMedian
        '
        Me.lblMedian.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMedian.LocationFloat = New DevExpress.Utils.PointFloat(286.3148!, 35.23209!)
        Me.lblMedian.Name = "lblMedian"
        Me.lblMedian.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMedian.SizeF = New System.Drawing.SizeF(82.29164!, 22.99998!)
        Me.lblMedian.StylePriority.UseFont = False
        Me.lblMedian.StylePriority.UseTextAlignment = False
        Me.lblMedian.Text = "median"
        Me.lblMedian.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStandard_deviation
        '
        Me.lblStandard_deviation.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblStandard_deviation.LocationFloat = New DevExpress.Utils.PointFloat(742.8877!, 12.23214!)
        Me.lblStandard_deviation.Name = "lblStandard_deviation"
        Me.lblStandard_deviation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStandard_deviation.SizeF = New System.Drawing.SizeF(122.9167!, 23.0!)
        Me.lblStandard_deviation.StylePriority.UseFont = False
        Me.lblStandard_deviation.StylePriority.UseTextAlignment = False
        Me.lblStandard_deviation.Text = "standard deviation"
        Me.lblStandard_deviation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblQuantity
        '
        Me.lblQuantity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblQuantity.LocationFloat = New DevExpress.Utils.PointFloat(101.4166!, 12.23207!)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQuantity.SizeF = New System.Drawing.SizeF(59.37503!, 22.99998!)
        Me.lblQuantity.StylePriority.UseFont = False
        Me.lblQuantity.StylePriority.UseTextAlignment = False
        Me.lblQuantity.Text = "quantity"
        Me.lblQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMin_value
        '
        Me.lblMin_value.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMin_value.LocationFloat = New DevExpress.Utils.PointFloat(540.4146!, 12.23207!)
        Me.lblMin_value.Name = "lblMin_value"
        Me.lblMin_value.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMin_value.SizeF = New System.Drawing.SizeF(69.23752!, 22.99998!)
        Me.lblMin_value.StylePriority.UseFont = False
        Me.lblMin_value.StylePriority.UseTextAlignment = False
        Me.lblMin_value.Text = "min value"
        Me.lblMin_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumStdDevP([entered_value_double]) ")})
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(869.9712!, 12.23214!)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(73.95813!, 23.0!)
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel22.Summary = XrSummary8
        Me.XrLabel22.Text = "XrLabel14"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel22.TextFormatString = "{0:n2}"
        '
        'XrLabel23
        '
        Me.XrLabel23.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "([upper_limit] - [lower_limit]) / (6 * sumStdDevP([entered_value_double]))")})
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(869.9712!, 35.23209!)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(73.95819!, 23.0!)
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel23.Summary = XrSummary9
        Me.XrLabel23.Text = "XrLabel14"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel23.TextFormatString = "{0:n2}"
        '
        'XrLabel24
        '
        Me.XrLabel24.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "min(([upper_limit] - sumAvg([entered_value_double])) / (3 * sumStdDevP([entered_value" & _
                    "_double])), (sumAvg([entered_value_double]) - [lower_limit]) / (3 * sumStdDevP(" & _
                    "[entered_value_double])))")})
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(869.9712!, 58.23217!)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(73.95813!, 23.0!)
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel24.Summary = XrSummary10
        Me.XrLabel24.Text = "XrLabel14"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel24.TextFormatString = "{0:n2}"
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.lblMax_value, Me.XrLine3, Me.lblOutside_lower_tolerance, Me.lblCPK, Me.lblAverage, Me.lblOutside_upper_tolerance, Me.lblCP, Me.lblMedian, Me.lblStandard_deviation, Me.lblMin_value, Me.lblQuantity})
        Me.GroupFooterBand1.HeightF = 95.37462!
        Me.GroupFooterBand1.Level = 1
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        '
        'XrLine5
        '
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.23219!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(1109.0!, 2.232138!)
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.232138!)
        '
        'fensavo_report_checklist_numerical_values
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.ReportHeader, Me.ghHeaders, Me.ghDetailHeaders, Me.ghDrawingNumber, Me.gfSummary, Me.GroupFooterBand1})
        Me.DataMember = "NewDataTable"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 39)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblMachine_list As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblDepartment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblParts As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghDetailHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblMachine_id As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLower_limit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLower_resonable_limit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUpper_reasonable_limit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUpper_limit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghDrawingNumber As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMeasure_position As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDrawing_number As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWork_order As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSignature As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFinished_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNominal_value As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents gfSummary As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblMax_value As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOutside_lower_tolerance As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCPK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAverage As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOutside_upper_tolerance As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMedian As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStandard_deviation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblQuantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMin_value As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooterBand1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblDrawing_number_selection As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
End Class
