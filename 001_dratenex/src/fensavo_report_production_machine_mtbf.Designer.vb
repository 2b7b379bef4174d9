<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_production_machine_mtbf
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_production_machine_mtbf))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblMTBS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblMST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMtbs_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMst_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStop_reason_sum = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ghMachine_id_sort = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.celMTBF_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellMDT_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_reason = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghLine = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ghStop_reason = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblHH_mm5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStop_qty2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHH_mm4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ghHeaders = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMDT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMTBF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRuntime = New DevExpress.XtraReports.UI.XRLabel()
        Me.cfT = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel2, Me.XrLabel1, Me.XrTable2})
        Me.Detail.HeightF = 27.08333!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Detail.Visible = False
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.mdt_hh_mm")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(707.0489!, 0.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(56.24976!, 25.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.XrLabel4.Summary = XrSummary1
        Me.XrLabel4.Text = "cellMDT_sum"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.stop_description")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(78.35417!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(255.6668!, 25.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.stop_reason")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(78.35419!, 25.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(334.0209!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(177.3124!, 25.0!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell12})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 11.5R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.mst_hh_mm")})
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell8.Weight = 0.13959182697466804R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.stop_qty", "{0:#,#}")})
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell10.Weight = 0.11529477158352158R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.stop_time_hh_mm")})
        Me.XrTableCell12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell12.Weight = 0.17802829583562207R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 81.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 102.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle})
        Me.PageHeader.HeightF = 23.00002!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(255.6667!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(255.6666!, 23.0!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "lblTitle"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine2
        '
        Me.XrLine2.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(767.0!, 2.083333!)
        '
        'XrTable1
        '
        Me.XrTable1.AnchorHorizontal = CType((DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left Or DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right), DevExpress.XtraReports.UI.HorizontalAnchorStyles)
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(516.424!, 25.0!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.cellDescription, Me.lblMTBS, Me.lblMST, Me.XrTableCell5, Me.XrTableCell4})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Maskin ID"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell1.Weight = 0.8734267931914255R
        '
        'cellDescription
        '
        Me.cellDescription.Name = "cellDescription"
        Me.cellDescription.StylePriority.UseTextAlignment = False
        Me.cellDescription.Text = "Maskin Namn"
        Me.cellDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDescription.Weight = 1.7699828059250495R
        '
        'lblMTBS
        '
        Me.lblMTBS.Name = "lblMTBS"
        Me.lblMTBS.StylePriority.UseTextAlignment = False
        Me.lblMTBS.Text = "MTBS"
        Me.lblMTBS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblMTBS.Weight = 0.5579544618083413R
        '
        'lblMST
        '
        Me.lblMST.Name = "lblMST"
        Me.lblMST.StylePriority.UseTextAlignment = False
        Me.lblMST.Text = "MST"
        Me.lblMST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblMST.Weight = 0.5479714680347777R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "stopp"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell5.Weight = 0.4525927075911944R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Stopp time"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell4.Weight = 0.7476449798432889R
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XrControlStyle1.Name = "XrControlStyle1"
        Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrTable3
        '
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(594.5491!, 25.0!)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.cellDescription_value, Me.cellMtbs_sum, Me.cellMst_sum, Me.XrTableCell16, Me.cellStop_reason_sum, Me.XrTableCell6})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 11.5R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.machine_id")})
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell11.Weight = 0.6424789374820827R
        '
        'cellDescription_value
        '
        Me.cellDescription_value.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.object_description")})
        Me.cellDescription_value.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellDescription_value.Name = "cellDescription_value"
        Me.cellDescription_value.StylePriority.UseFont = False
        Me.cellDescription_value.StylePriority.UseTextAlignment = False
        Me.cellDescription_value.Text = "cellDescription_value"
        Me.cellDescription_value.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDescription_value.Weight = 1.3019718415918855R
        '
        'cellMtbs_sum
        '
        Me.cellMtbs_sum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.mtbs_hh_mm")})
        Me.cellMtbs_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMtbs_sum.Name = "cellMtbs_sum"
        Me.cellMtbs_sum.StylePriority.UseFont = False
        Me.cellMtbs_sum.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:0:00}"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMtbs_sum.Summary = XrSummary2
        Me.cellMtbs_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMtbs_sum.Weight = 0.4104238794816125R
        '
        'cellMst_sum
        '
        Me.cellMst_sum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.mst_hh_mm")})
        Me.cellMst_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMst_sum.Name = "cellMst_sum"
        Me.cellMst_sum.StylePriority.UseFont = False
        Me.cellMst_sum.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:0:00}"
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMst_sum.Summary = XrSummary3
        Me.cellMst_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMst_sum.Weight = 0.4030779492429542R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.stop_qty")})
        Me.XrTableCell16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell16.Summary = XrSummary4
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell16.TextFormatString = "{0:#,0}"
        Me.XrTableCell16.Weight = 0.33292056414105753R
        '
        'cellStop_reason_sum
        '
        Me.cellStop_reason_sum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.stop_time_hh_mm")})
        Me.cellStop_reason_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellStop_reason_sum.Name = "cellStop_reason_sum"
        Me.cellStop_reason_sum.StylePriority.UseFont = False
        Me.cellStop_reason_sum.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:0:00}"
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellStop_reason_sum.Summary = XrSummary5
        Me.cellStop_reason_sum.Text = "§"
        Me.cellStop_reason_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellStop_reason_sum.Weight = 0.5140663496821102R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.run_time_seconds")})
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell6.Summary = XrSummary6
        Me.XrTableCell6.Text = "runtime"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell6.Weight = 0.5866772448453628R
        '
        'ghMachine_id_sort
        '
        Me.ghMachine_id_sort.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.celMTBF_sum, Me.cellMDT_sum, Me.XrLabel3, Me.XrTable3})
        Me.ghMachine_id_sort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ghMachine_id_sort.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghMachine_id_sort.HeightF = 25.00001!
        Me.ghMachine_id_sort.Name = "ghMachine_id_sort"
        Me.ghMachine_id_sort.StylePriority.UseFont = False
        '
        'celMTBF_sum
        '
        Me.celMTBF_sum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.mtbf_hh_mm")})
        Me.celMTBF_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.celMTBF_sum.LocationFloat = New DevExpress.Utils.PointFloat(650.7991!, 0.0!)
        Me.celMTBF_sum.Multiline = True
        Me.celMTBF_sum.Name = "celMTBF_sum"
        Me.celMTBF_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celMTBF_sum.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.celMTBF_sum.StylePriority.UseFont = False
        Me.celMTBF_sum.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.celMTBF_sum.Summary = XrSummary7
        Me.celMTBF_sum.Text = "celMTBF_sum"
        Me.celMTBF_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMDT_sum
        '
        Me.cellMDT_sum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.mdt_hh_mm")})
        Me.cellMDT_sum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellMDT_sum.LocationFloat = New DevExpress.Utils.PointFloat(707.0489!, 0.0!)
        Me.cellMDT_sum.Multiline = True
        Me.cellMDT_sum.Name = "cellMDT_sum"
        Me.cellMDT_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMDT_sum.SizeF = New System.Drawing.SizeF(56.24976!, 25.0!)
        Me.cellMDT_sum.StylePriority.UseFont = False
        Me.cellMDT_sum.StylePriority.UseTextAlignment = False
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMDT_sum.Summary = XrSummary8
        Me.cellMDT_sum.Text = "cellMDT_sum"
        Me.cellMDT_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "NewDataTable.cfT")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(594.5492!, 0.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = XrSummary9
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel3.TextFormatString = "{0:0.0}"
        '
        'lblStop_reason
        '
        Me.lblStop_reason.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic)
        Me.lblStop_reason.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_reason.SizeF = New System.Drawing.SizeF(103.875!, 23.0!)
        Me.lblStop_reason.StylePriority.UseFont = False
        Me.lblStop_reason.StylePriority.UseTextAlignment = False
        Me.lblStop_reason.Text = "lblStop_reason"
        Me.lblStop_reason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblHH_mm3
        '
        Me.lblHH_mm3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm3.LocationFloat = New DevExpress.Utils.PointFloat(275.8057!, 0.0!)
        Me.lblHH_mm3.Name = "lblHH_mm3"
        Me.lblHH_mm3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm3.SizeF = New System.Drawing.SizeF(58.21542!, 23.0!)
        Me.lblHH_mm3.StylePriority.UseFont = False
        Me.lblHH_mm3.StylePriority.UseTextAlignment = False
        Me.lblHH_mm3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm2
        '
        Me.lblHH_mm2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm2.LocationFloat = New DevExpress.Utils.PointFloat(334.0211!, 3.178914E-05!)
        Me.lblHH_mm2.Name = "lblHH_mm2"
        Me.lblHH_mm2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm2.SizeF = New System.Drawing.SizeF(57.17352!, 23.0!)
        Me.lblHH_mm2.StylePriority.UseFont = False
        Me.lblHH_mm2.StylePriority.UseTextAlignment = False
        Me.lblHH_mm2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm1
        '
        Me.lblHH_mm1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm1.LocationFloat = New DevExpress.Utils.PointFloat(438.4169!, 3.178914E-05!)
        Me.lblHH_mm1.Name = "lblHH_mm1"
        Me.lblHH_mm1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm1.SizeF = New System.Drawing.SizeF(78.00702!, 23.0!)
        Me.lblHH_mm1.StylePriority.UseFont = False
        Me.lblHH_mm1.StylePriority.UseTextAlignment = False
        Me.lblHH_mm1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghLine
        '
        Me.ghLine.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2})
        Me.ghLine.HeightF = 2.083333!
        Me.ghLine.Level = 1
        Me.ghLine.Name = "ghLine"
        Me.ghLine.RepeatEveryPage = True
        '
        'ghStop_reason
        '
        Me.ghStop_reason.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblHH_mm5, Me.lblHH_mm6, Me.lblStop_qty2, Me.lblHH_mm4, Me.lblHH_mm1, Me.lblHH_mm2, Me.lblHH_mm3, Me.lblStop_reason})
        Me.ghStop_reason.HeightF = 23.00003!
        Me.ghStop_reason.Level = 2
        Me.ghStop_reason.Name = "ghStop_reason"
        Me.ghStop_reason.RepeatEveryPage = True
        Me.ghStop_reason.Visible = False
        '
        'lblHH_mm5
        '
        Me.lblHH_mm5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm5.LocationFloat = New DevExpress.Utils.PointFloat(650.799!, 0.0!)
        Me.lblHH_mm5.Name = "lblHH_mm5"
        Me.lblHH_mm5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm5.SizeF = New System.Drawing.SizeF(56.24982!, 23.0!)
        Me.lblHH_mm5.StylePriority.UseFont = False
        Me.lblHH_mm5.StylePriority.UseTextAlignment = False
        Me.lblHH_mm5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm6
        '
        Me.lblHH_mm6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm6.LocationFloat = New DevExpress.Utils.PointFloat(707.0488!, 3.178914E-05!)
        Me.lblHH_mm6.Name = "lblHH_mm6"
        Me.lblHH_mm6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm6.SizeF = New System.Drawing.SizeF(56.24976!, 23.0!)
        Me.lblHH_mm6.StylePriority.UseFont = False
        Me.lblHH_mm6.StylePriority.UseTextAlignment = False
        Me.lblHH_mm6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStop_qty2
        '
        Me.lblStop_qty2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblStop_qty2.LocationFloat = New DevExpress.Utils.PointFloat(391.1947!, 3.178914E-05!)
        Me.lblStop_qty2.Name = "lblStop_qty2"
        Me.lblStop_qty2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStop_qty2.SizeF = New System.Drawing.SizeF(47.2222!, 23.0!)
        Me.lblStop_qty2.StylePriority.UseFont = False
        Me.lblStop_qty2.StylePriority.UseTextAlignment = False
        Me.lblStop_qty2.Text = "antal"
        Me.lblStop_qty2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHH_mm4
        '
        Me.lblHH_mm4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHH_mm4.LocationFloat = New DevExpress.Utils.PointFloat(516.4239!, 0.0!)
        Me.lblHH_mm4.Name = "lblHH_mm4"
        Me.lblHH_mm4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHH_mm4.SizeF = New System.Drawing.SizeF(78.12518!, 23.0!)
        Me.lblHH_mm4.StylePriority.UseFont = False
        Me.lblHH_mm4.StylePriority.UseTextAlignment = False
        Me.lblHH_mm4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ghHeaders
        '
        Me.ghHeaders.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMDT, Me.lblMTBF, Me.lblT, Me.lblRuntime, Me.XrTable1})
        Me.ghHeaders.HeightF = 25.0!
        Me.ghHeaders.Level = 3
        Me.ghHeaders.Name = "ghHeaders"
        Me.ghHeaders.RepeatEveryPage = True
        '
        'lblMDT
        '
        Me.lblMDT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMDT.LocationFloat = New DevExpress.Utils.PointFloat(707.0488!, 0.0!)
        Me.lblMDT.Name = "lblMDT"
        Me.lblMDT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMDT.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.lblMDT.StylePriority.UseFont = False
        Me.lblMDT.StylePriority.UseTextAlignment = False
        Me.lblMDT.Text = "MDT"
        Me.lblMDT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMTBF
        '
        Me.lblMTBF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTBF.LocationFloat = New DevExpress.Utils.PointFloat(650.799!, 0.0!)
        Me.lblMTBF.Name = "lblMTBF"
        Me.lblMTBF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMTBF.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.lblMTBF.StylePriority.UseFont = False
        Me.lblMTBF.StylePriority.UseTextAlignment = False
        Me.lblMTBF.Text = "MTBF"
        Me.lblMTBF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.LocationFloat = New DevExpress.Utils.PointFloat(594.5492!, 0.0!)
        Me.lblT.Name = "lblT"
        Me.lblT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT.SizeF = New System.Drawing.SizeF(56.24982!, 25.0!)
        Me.lblT.StylePriority.UseFont = False
        Me.lblT.StylePriority.UseTextAlignment = False
        Me.lblT.Text = "T%"
        Me.lblT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblRuntime
        '
        Me.lblRuntime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRuntime.LocationFloat = New DevExpress.Utils.PointFloat(516.424!, 0.0!)
        Me.lblRuntime.Name = "lblRuntime"
        Me.lblRuntime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRuntime.SizeF = New System.Drawing.SizeF(78.12518!, 25.0!)
        Me.lblRuntime.StylePriority.UseFont = False
        Me.lblRuntime.StylePriority.UseTextAlignment = False
        Me.lblRuntime.Text = "Runtime"
        Me.lblRuntime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cfT
        '
        Me.cfT.DataMember = "NewDataTable"
        Me.cfT.Expression = "iif([stop_time_seconds] + [run_time_seconds] <> 0, ([run_time_seconds]+[performa" &
    "nce_loss_stop_time])/([run_time_seconds] + [stop_time_seconds]), 0)"
        Me.cfT.Name = "cfT"
        '
        'fensavo_report_production_machine_mtbf
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ghMachine_id_sort, Me.ghLine, Me.ghStop_reason, Me.ghHeaders})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.cfT})
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 81, 102)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "19.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMTBS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents cellDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStop_reason_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ghMachine_id_sort As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStop_reason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghLine As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghStop_reason As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghHeaders As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents cellMtbs_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMst_sum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRuntime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblHH_mm4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cfT As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents lblT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStop_qty2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHH_mm6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMDT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMTBF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celMTBF_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellMDT_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
End Class
