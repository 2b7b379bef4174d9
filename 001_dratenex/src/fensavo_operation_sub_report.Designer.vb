<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_operation_sub_report
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_operation_sub_report))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_text = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrTableCell_signature = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_op_description = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_opnr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_detail_card_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Visible", "Iif(Trim(IsNull([NewDataTable].[txt_text], '')) <> '', True, False)")})
        Me.Detail.HeightF = 26.04167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(196.4941!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(610.5059!, 25.0!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_text})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell_text
        '
        Me.XrTableCell_text.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NewDataTable.txt_text]")})
        Me.XrTableCell_text.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell_text.Name = "XrTableCell_text"
        Me.XrTableCell_text.StylePriority.UseFont = False
        Me.XrTableCell_text.Text = "[txt_text]"
        Me.XrTableCell_text.Weight = 1.0R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 83.95834!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 10.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableCell_signature
        '
        Me.XrTableCell_signature.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell_signature.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_signature.Name = "XrTableCell_signature"
        Me.XrTableCell_signature.StylePriority.UseBorders = False
        Me.XrTableCell_signature.StylePriority.UseFont = False
        Me.XrTableCell_signature.StylePriority.UseTextAlignment = False
        Me.XrTableCell_signature.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_signature.Weight = 1.20242746778648R
        '
        'XrTableCell_detail_op_description
        '
        Me.XrTableCell_detail_op_description.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_detail_op_description.Name = "XrTableCell_detail_op_description"
        Me.XrTableCell_detail_op_description.StylePriority.UseFont = False
        Me.XrTableCell_detail_op_description.StylePriority.UseTextAlignment = False
        Me.XrTableCell_detail_op_description.Text = "[oo_ben]"
        Me.XrTableCell_detail_op_description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_detail_op_description.Weight = 4.030142560945474R
        '
        'XrTableCell_detail_opnr
        '
        Me.XrTableCell_detail_opnr.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_detail_opnr.Name = "XrTableCell_detail_opnr"
        Me.XrTableCell_detail_opnr.StylePriority.UseFont = False
        Me.XrTableCell_detail_opnr.StylePriority.UseTextAlignment = False
        Me.XrTableCell_detail_opnr.Text = "[oo_op]"
        Me.XrTableCell_detail_opnr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_detail_opnr.Weight = 2.3188455007404003R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_detail_opnr, Me.XrTableCell_detail_op_description, Me.XrTableCell_detail_card_no, Me.XrTableCell_signature})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell_detail_card_no
        '
        Me.XrTableCell_detail_card_no.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell_detail_card_no.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_detail_card_no.Name = "XrTableCell_detail_card_no"
        Me.XrTableCell_detail_card_no.StylePriority.UseBorders = False
        Me.XrTableCell_detail_card_no.StylePriority.UseFont = False
        Me.XrTableCell_detail_card_no.StylePriority.UseTextAlignment = False
        Me.XrTableCell_detail_card_no.Text = "[too_rappnr]"
        Me.XrTableCell_detail_card_no.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_detail_card_no.Weight = 1.9720651230943165R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(807.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.ReportHeader.HeightF = 26.04167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'fensavo_operation_sub_report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 84, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_text As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_signature As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_op_description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_opnr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTableCell_detail_card_no As DevExpress.XtraReports.UI.XRTableCell
End Class
