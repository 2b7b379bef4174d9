<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_production_machine_efficiency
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
        Me.cellValue_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.tblFooter = New DevExpress.XtraReports.UI.XRTable()
        Me.rowFooter = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFooter_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFooter_3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFooter_4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFooter_6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFooter_7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFooter_8 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblFooter, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellValue_1, Me.cellValue_2, Me.cellValue_3, Me.cellValue_4, Me.cellValue_5, Me.cellValue_6, Me.cellValue_7, Me.cellValue_8})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'cellValue_1
        '
        Me.cellValue_1.Name = "cellValue_1"
        Me.cellValue_1.Weight = 1.0R
        '
        'cellValue_2
        '
        Me.cellValue_2.Name = "cellValue_2"
        Me.cellValue_2.Weight = 1.0R
        '
        'cellValue_3
        '
        Me.cellValue_3.Name = "cellValue_3"
        Me.cellValue_3.Weight = 1.0R
        '
        'cellValue_4
        '
        Me.cellValue_4.Name = "cellValue_4"
        Me.cellValue_4.Weight = 1.0R
        '
        'cellValue_5
        '
        Me.cellValue_5.Name = "cellValue_5"
        Me.cellValue_5.Weight = 1.0R
        '
        'cellValue_6
        '
        Me.cellValue_6.Name = "cellValue_6"
        Me.cellValue_6.Weight = 1.0R
        '
        'cellValue_7
        '
        Me.cellValue_7.Name = "cellValue_7"
        Me.cellValue_7.Weight = 1.0R
        '
        'cellValue_8
        '
        Me.cellValue_8.Name = "cellValue_8"
        Me.cellValue_8.Weight = 1.0R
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
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell11, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell13, Me.XrTableCell20})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = ""
        Me.XrTableCell1.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = ""
        Me.XrTableCell2.Weight = 1.0R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = ""
        Me.XrTableCell11.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = ""
        Me.XrTableCell3.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = ""
        Me.XrTableCell4.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = ""
        Me.XrTableCell5.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = ""
        Me.XrTableCell13.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = ""
        Me.XrTableCell20.Weight = 1.0R
        '
        'fensavo_report_production_machine_efficiency
        '
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblFooter})
        Me.ReportFooter.HeightF = 25.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'tblFooter
        '
        Me.tblFooter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tblFooter.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblFooter.Name = "tblFooter"
        Me.tblFooter.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowFooter})
        Me.tblFooter.SizeF = New System.Drawing.SizeF(767.0!, 25.0!)
        '
        'rowFooter
        '
        Me.rowFooter.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.cellFooter_2, Me.cellFooter_3, Me.cellFooter_4, Me.XrTableCell18, Me.cellFooter_6, Me.cellFooter_7, Me.cellFooter_8})
        Me.rowFooter.Name = "rowFooter"
        Me.rowFooter.Weight = 1.0R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = ""
        Me.XrTableCell15.Weight = 1.0R
        '
        'cellFooter_2
        '
        Me.cellFooter_2.Name = "cellFooter_2"
        Me.cellFooter_2.Text = ""
        Me.cellFooter_2.Weight = 1.0R
        '
        'cellFooter_3
        '
        Me.cellFooter_3.Name = "cellFooter_3"
        Me.cellFooter_3.Text = ""
        Me.cellFooter_3.Weight = 1.0R
        '
        'cellFooter_4
        '
        Me.cellFooter_4.Name = "cellFooter_4"
        Me.cellFooter_4.Text = ""
        Me.cellFooter_4.Weight = 1.0R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = ""
        Me.XrTableCell18.Weight = 1.0R
        '
        'cellFooter_6
        '
        Me.cellFooter_6.Name = "cellFooter_6"
        Me.cellFooter_6.Text = ""
        Me.cellFooter_6.Weight = 1.0R
        '
        'cellFooter_7
        '
        Me.cellFooter_7.Name = "cellFooter_7"
        Me.cellFooter_7.Text = ""
        Me.cellFooter_7.Weight = 1.0R
        '
        'cellFooter_8
        '
        Me.cellFooter_8.Name = "cellFooter_8"
        Me.cellFooter_8.Text = ""
        Me.cellFooter_8.Weight = 1.0R
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Landscape = False
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 10, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellValue_1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents tblFooter As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowFooter As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFooter_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFooter_3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFooter_4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFooter_6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFooter_7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFooter_8 As DevExpress.XtraReports.UI.XRTableCell
End Class
