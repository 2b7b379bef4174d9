<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fensavo_next_operation_sub_report
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_next_operation_sub_report))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_text = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_detail_next_operation_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_p_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_operation_description = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_card_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_signature = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Visible", "Iif(Trim(IsNull([NewDataTable].[txt_text], '')) <> '', True, False)")})
        Me.Detail.HeightF = 28.125!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(196.4942!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(610.5061!, 25.0!)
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
        'XrTable3
        '
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(807.0!, 25.0!)
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_detail_next_operation_no, Me.XrTableCell_detail_p_group, Me.XrTableCell_detail_operation_description, Me.XrTableCell_detail_card_no, Me.XrTableCell_signature})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell_detail_next_operation_no
        '
        Me.XrTableCell_detail_next_operation_no.Name = "XrTableCell_detail_next_operation_no"
        Me.XrTableCell_detail_next_operation_no.Text = "[oo_op]"
        Me.XrTableCell_detail_next_operation_no.Weight = 0.22046077504190441R
        '
        'XrTableCell_detail_p_group
        '
        Me.XrTableCell_detail_p_group.Name = "XrTableCell_detail_p_group"
        Me.XrTableCell_detail_p_group.Text = "[pg_nr]"
        Me.XrTableCell_detail_p_group.Weight = 0.35225047999055425R
        '
        'XrTableCell_detail_operation_description
        '
        Me.XrTableCell_detail_operation_description.Name = "XrTableCell_detail_operation_description"
        Me.XrTableCell_detail_operation_description.Text = "[oo_ben]"
        Me.XrTableCell_detail_operation_description.Weight = 0.99536958087894273R
        '
        'XrTableCell_detail_card_no
        '
        Me.XrTableCell_detail_card_no.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell_detail_card_no.Name = "XrTableCell_detail_card_no"
        Me.XrTableCell_detail_card_no.StylePriority.UseBorders = False
        Me.XrTableCell_detail_card_no.Text = "[too_rappnr]"
        Me.XrTableCell_detail_card_no.Weight = 0.48706300118474555R
        '
        'XrTableCell_signature
        '
        Me.XrTableCell_signature.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell_signature.Name = "XrTableCell_signature"
        Me.XrTableCell_signature.StylePriority.UseBorders = False
        Me.XrTableCell_signature.Weight = 0.29697681600600495R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 2.70834!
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.PageHeader.HeightF = 27.08333!
        Me.PageHeader.Name = "PageHeader"
        '
        'fensavo_next_operation_sub_report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 3, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_detail_next_operation_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_p_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_operation_description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_text As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_signature As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTableCell_detail_card_no As DevExpress.XtraReports.UI.XRTableCell
End Class
