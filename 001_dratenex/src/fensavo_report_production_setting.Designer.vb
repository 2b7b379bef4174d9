<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_production_setting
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.rowDetail = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellValue_1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHeader_1 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblDetail})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        '
        'tblDetail
        '
        Me.tblDetail.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.tblDetail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblDetail.Name = "tblDetail"
        Me.tblDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowDetail})
        Me.tblDetail.SizeF = New System.Drawing.SizeF(767.0!, 25.0!)
        '
        'rowDetail
        '
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellValue_1})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'cellValue_1
        '
        Me.cellValue_1.Name = "cellValue_1"
        Me.cellValue_1.Weight = 1.0R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 10.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 10.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.tblHeader})
        Me.ReportHeader.HeightF = 52.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.SizeF = New System.Drawing.SizeF(767.0!, 27.5!)
        Me.lblTitle.Text = ""
        '
        'tblHeader
        '
        Me.tblHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 27.5!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(767.0!, 25.0!)
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHeader_1})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'cellHeader_1
        '
        Me.cellHeader_1.Name = "cellHeader_1"
        Me.cellHeader_1.Text = ""
        Me.cellHeader_1.Weight = 1.0R
        '
        'fensavo_report_production_setting
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Landscape = False
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 10, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellHeader_1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellValue_1 As DevExpress.XtraReports.UI.XRTableCell
End Class
