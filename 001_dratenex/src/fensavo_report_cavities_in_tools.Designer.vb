<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_report_cavities_in_tools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_cavities_in_tools))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblWO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblActivity = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSample_saved = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEmployee = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblReason = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCavity_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCavitiy_location = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool_type = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.ghSelection = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblTool_selection = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool_type_selection = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate_selection = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2})
        Me.Detail.HeightF = 23.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([report_cavity_reduction].[part_saved] = 1, 'Sant', 'Falskt')")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(848.1252!, 0.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(93.33344!, 23.0!)
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel10
        '
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[p_order]")})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1037.15!, 0.0!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(71.84949!, 23.0!)
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[activity]")})
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(941.4586!, 0.0!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(92.29181!, 23.0!)
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel8
        '
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[employee]")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(776.6667!, 0.0!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(71.45831!, 23.0!)
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel7
        '
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[reason]")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(640.6251!, 0.0!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(136.0417!, 23.0!)
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[log_date]")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(548.3334!, 0.0!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(92.29169!, 23.0!)
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextFormatString = "{0:d}"
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[insert_id]")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(448.3334!, 0.0!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[insert_location]")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(360.625!, 0.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(87.08337!, 23.0!)
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[tool_type_description]")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(146.0419!, 0.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(214.5831!, 23.0!)
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[report_cavity_reduction].[tool_id]")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(146.0419!, 23.0!)
        Me.XrLabel2.Text = "XrLabel2"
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
        Me.BottomMargin.HeightF = 30.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrLine1, Me.lblCreated_date, Me.lblTitle, Me.XrPageInfo1, Me.lblCompany, Me.lblTitle_extra})
        Me.PageHeader.HeightF = 99.62502!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.54168!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblCreated_date
        '
        Me.lblCreated_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(964.6201!, 0.0!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(134.3799!, 17.79165!)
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
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1089.0!, 36.54167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "cavity reduction in tools"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1037.15!, 74.54163!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(61.84998!, 23.00002!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.lblTitle_extra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(704.2086!, 17.79165!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(394.7917!, 20.20834!)
        Me.lblTitle_extra.StylePriority.UseFont = False
        Me.lblTitle_extra.StylePriority.UseTextAlignment = False
        Me.lblTitle_extra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghHeaders
        '
        Me.ghHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblWO, Me.lblActivity, Me.lblSample_saved, Me.lblEmployee, Me.lblReason, Me.lblDate, Me.lblCavity_id, Me.lblCavitiy_location, Me.lblTool_type, Me.lblTool, Me.XrLine3})
        Me.ghHeaders.HeightF = 27.08333!
        Me.ghHeaders.Name = "ghHeaders"
        Me.ghHeaders.RepeatEveryPage = True
        '
        'lblWO
        '
        Me.lblWO.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblWO.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblWO.LocationFloat = New DevExpress.Utils.PointFloat(1033.75!, 0.0!)
        Me.lblWO.Name = "lblWO"
        Me.lblWO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWO.SizeF = New System.Drawing.SizeF(75.24976!, 25.0!)
        Me.lblWO.StylePriority.UseFont = False
        Me.lblWO.StylePriority.UseTextAlignment = False
        Me.lblWO.Text = "T-Order"
        Me.lblWO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblActivity
        '
        Me.lblActivity.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblActivity.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblActivity.LocationFloat = New DevExpress.Utils.PointFloat(941.4586!, 0.0!)
        Me.lblActivity.Name = "lblActivity"
        Me.lblActivity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblActivity.SizeF = New System.Drawing.SizeF(92.29169!, 25.0!)
        Me.lblActivity.StylePriority.UseFont = False
        Me.lblActivity.StylePriority.UseTextAlignment = False
        Me.lblActivity.Text = "Activity"
        Me.lblActivity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSample_saved
        '
        Me.lblSample_saved.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblSample_saved.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblSample_saved.LocationFloat = New DevExpress.Utils.PointFloat(848.1251!, 0.0!)
        Me.lblSample_saved.Name = "lblSample_saved"
        Me.lblSample_saved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSample_saved.SizeF = New System.Drawing.SizeF(93.33344!, 25.0!)
        Me.lblSample_saved.StylePriority.UseFont = False
        Me.lblSample_saved.StylePriority.UseTextAlignment = False
        Me.lblSample_saved.Text = "Provbit sparad"
        Me.lblSample_saved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblEmployee
        '
        Me.lblEmployee.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblEmployee.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblEmployee.LocationFloat = New DevExpress.Utils.PointFloat(776.6668!, 0.0!)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmployee.SizeF = New System.Drawing.SizeF(71.45831!, 25.0!)
        Me.lblEmployee.StylePriority.UseFont = False
        Me.lblEmployee.StylePriority.UseTextAlignment = False
        Me.lblEmployee.Text = "Employee"
        Me.lblEmployee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblReason
        '
        Me.lblReason.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblReason.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblReason.LocationFloat = New DevExpress.Utils.PointFloat(640.6251!, 0.0!)
        Me.lblReason.Name = "lblReason"
        Me.lblReason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReason.SizeF = New System.Drawing.SizeF(136.0417!, 25.0!)
        Me.lblReason.StylePriority.UseFont = False
        Me.lblReason.StylePriority.UseTextAlignment = False
        Me.lblReason.Text = "Orsak"
        Me.lblReason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(548.3334!, 0.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(92.29169!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "Date"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCavity_id
        '
        Me.lblCavity_id.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.lblCavity_id.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCavity_id.LocationFloat = New DevExpress.Utils.PointFloat(447.7084!, 0.0!)
        Me.lblCavity_id.Name = "lblCavity_id"
        Me.lblCavity_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCavity_id.SizeF = New System.Drawing.SizeF(100.6251!, 25.0!)
        Me.lblCavity_id.StylePriority.UseFont = False
        Me.lblCavity_id.StylePriority.UseTextAlignment = False
        Me.lblCavity_id.Text = "Cavity"
        Me.lblCavity_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCavitiy_location
        '
        Me.lblCavitiy_location.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCavitiy_location.LocationFloat = New DevExpress.Utils.PointFloat(360.625!, 0.0!)
        Me.lblCavitiy_location.Name = "lblCavitiy_location"
        Me.lblCavitiy_location.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCavitiy_location.SizeF = New System.Drawing.SizeF(87.08337!, 25.0!)
        Me.lblCavitiy_location.StylePriority.UseFont = False
        Me.lblCavitiy_location.StylePriority.UseTextAlignment = False
        Me.lblCavitiy_location.Text = "Cavity"
        Me.lblCavitiy_location.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool_type
        '
        Me.lblTool_type.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool_type.LocationFloat = New DevExpress.Utils.PointFloat(146.0419!, 0.0!)
        Me.lblTool_type.Name = "lblTool_type"
        Me.lblTool_type.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool_type.SizeF = New System.Drawing.SizeF(214.5831!, 25.0!)
        Me.lblTool_type.StylePriority.UseFont = False
        Me.lblTool_type.StylePriority.UseTextAlignment = False
        Me.lblTool_type.Text = "Tool type"
        Me.lblTool_type.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool
        '
        Me.lblTool.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool.SizeF = New System.Drawing.SizeF(146.0419!, 25.0!)
        Me.lblTool.StylePriority.UseFont = False
        Me.lblTool.StylePriority.UseTextAlignment = False
        Me.lblTool.Text = "Tool"
        Me.lblTool.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1109.0!, 2.083334!)
        '
        'ghSelection
        '
        Me.ghSelection.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTool_selection, Me.lblTool_type_selection, Me.lblDate_selection, Me.XrLine2})
        Me.ghSelection.HeightF = 52.08337!
        Me.ghSelection.Level = 1
        Me.ghSelection.Name = "ghSelection"
        '
        'lblTool_selection
        '
        Me.lblTool_selection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool_selection.LocationFloat = New DevExpress.Utils.PointFloat(10.00021!, 25.00003!)
        Me.lblTool_selection.Name = "lblTool_selection"
        Me.lblTool_selection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool_selection.SizeF = New System.Drawing.SizeF(378.6481!, 25.0!)
        Me.lblTool_selection.StylePriority.UseFont = False
        Me.lblTool_selection.StylePriority.UseTextAlignment = False
        Me.lblTool_selection.Text = "Tools: tool1 - tool2"
        Me.lblTool_selection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTool_type_selection
        '
        Me.lblTool_type_selection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblTool_type_selection.LocationFloat = New DevExpress.Utils.PointFloat(388.6483!, 25.00003!)
        Me.lblTool_type_selection.Name = "lblTool_type_selection"
        Me.lblTool_type_selection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTool_type_selection.SizeF = New System.Drawing.SizeF(368.3519!, 25.0!)
        Me.lblTool_type_selection.StylePriority.UseFont = False
        Me.lblTool_type_selection.StylePriority.UseTextAlignment = False
        Me.lblTool_type_selection.Text = "Tooltype"
        Me.lblTool_type_selection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate_selection
        '
        Me.lblDate_selection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate_selection.LocationFloat = New DevExpress.Utils.PointFloat(10.00021!, 0.0!)
        Me.lblDate_selection.Name = "lblDate_selection"
        Me.lblDate_selection.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate_selection.SizeF = New System.Drawing.SizeF(746.9999!, 25.0!)
        Me.lblDate_selection.StylePriority.UseFont = False
        Me.lblDate_selection.StylePriority.UseTextAlignment = False
        Me.lblDate_selection.Text = "Datum: 2015-06-29 06:00:00 - 2015-06-30 05:59:00"
        Me.lblDate_selection.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.00003!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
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
        'fensavo_report_cavities_in_tools
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ghHeaders, Me.ghSelection})
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 30)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ghSelection As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCavitiy_location As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool_type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool_selection As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool_type_selection As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate_selection As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCavity_id As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblActivity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSample_saved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmployee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
End Class
