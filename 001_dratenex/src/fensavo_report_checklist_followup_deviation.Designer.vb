<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_checklist_followup_deviation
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
        Me.cellMachine_checklist = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuestion = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellParts = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblMachine_checklist_header = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblQuestion = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblParts = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblQuantity = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.tblDetail.SizeF = New System.Drawing.SizeF(1109.0!, 25.0!)
        '
        'rowDetail
        '
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellMachine_checklist, Me.cellQuestion, Me.cellParts, Me.cellQuantity})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'cellMachine_checklist
        '
        Me.cellMachine_checklist.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Concat([machine_id], ' - ', [activity_name])")})
        Me.cellMachine_checklist.Name = "cellMachine_checklist"
        Me.cellMachine_checklist.Weight = 2.0R
        '
        'cellQuestion
        '
        Me.cellQuestion.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[question]")})
        Me.cellQuestion.Name = "cellQuestion"
        Me.cellQuestion.Weight = 3.0R
        '
        'cellParts
        '
        Me.cellParts.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[part_no]")})
        Me.cellParts.Name = "cellParts"
        Me.cellParts.Weight = 2.0R
        '
        'cellQuantity
        '
        Me.cellQuantity.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[quantity]")})
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Weight = 0.8R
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblHeader})
        Me.ReportHeader.HeightF = 25.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'tblHeader
        '
        Me.tblHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(1109.0!, 25.0!)
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblMachine_checklist_header, Me.lblQuestion, Me.lblParts, Me.lblQuantity})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'lblMachine_checklist_header
        '
        Me.lblMachine_checklist_header.Name = "lblMachine_checklist_header"
        Me.lblMachine_checklist_header.Text = "Machine / checklist"
        Me.lblMachine_checklist_header.Weight = 2.0R
        '
        'lblQuestion
        '
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Text = "Question"
        Me.lblQuestion.Weight = 3.0R
        '
        'lblParts
        '
        Me.lblParts.Name = "lblParts"
        Me.lblParts.Text = "Parts"
        Me.lblParts.Weight = 2.0R
        '
        'lblQuantity
        '
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Text = "Quantity"
        Me.lblQuantity.Weight = 0.8R
        '
        'fensavo_report_checklist_followup_deviation
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 10, 10)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblMachine_checklist_header As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblQuestion As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblParts As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellMachine_checklist As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuestion As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellParts As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
End Class
