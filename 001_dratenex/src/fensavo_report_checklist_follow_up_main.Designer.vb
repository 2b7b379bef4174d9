<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_checklist_follow_up_main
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
        Me.cellQuestion = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNominal_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellLower_limit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUpper_limit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEntered_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDeviation = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStatus = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEmployee_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFinsihed_date = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblQuestion = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNominal_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblLower_limit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblUpper_limit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblEntered_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblDeviation = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStatus = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblEmployee_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblFinsihed_date = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellQuestion, Me.cellNominal_value, Me.cellLower_limit, Me.cellUpper_limit, Me.cellEntered_value, Me.cellDeviation, Me.cellStatus, Me.cellEmployee_no, Me.cellFinsihed_date})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'cellQuestion
        '
        Me.cellQuestion.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[question]")})
        Me.cellQuestion.Name = "cellQuestion"
        Me.cellQuestion.Weight = 2.5R
        '
        'cellNominal_value
        '
        Me.cellNominal_value.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[nominal_value]")})
        Me.cellNominal_value.Name = "cellNominal_value"
        Me.cellNominal_value.Weight = 0.8R
        '
        'cellLower_limit
        '
        Me.cellLower_limit.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lower_limit]")})
        Me.cellLower_limit.Name = "cellLower_limit"
        Me.cellLower_limit.Weight = 0.8R
        '
        'cellUpper_limit
        '
        Me.cellUpper_limit.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[upper_limit]")})
        Me.cellUpper_limit.Name = "cellUpper_limit"
        Me.cellUpper_limit.Weight = 0.8R
        '
        'cellEntered_value
        '
        Me.cellEntered_value.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[entered_value]")})
        Me.cellEntered_value.Name = "cellEntered_value"
        Me.cellEntered_value.Weight = 0.9R
        '
        'cellDeviation
        '
        Me.cellDeviation.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[deviation]")})
        Me.cellDeviation.Name = "cellDeviation"
        Me.cellDeviation.Weight = 1.6R
        '
        'cellStatus
        '
        Me.cellStatus.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[status_text]")})
        Me.cellStatus.Name = "cellStatus"
        Me.cellStatus.Weight = 0.9R
        '
        'cellEmployee_no
        '
        Me.cellEmployee_no.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[employee_no]")})
        Me.cellEmployee_no.Name = "cellEmployee_no"
        Me.cellEmployee_no.Weight = 0.8R
        '
        'cellFinsihed_date
        '
        Me.cellFinsihed_date.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[finished_date]")})
        Me.cellFinsihed_date.Name = "cellFinsihed_date"
        Me.cellFinsihed_date.Weight = 1.0R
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
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1109.0!, 27.5!)
        Me.lblTitle.Text = ""
        '
        'tblHeader
        '
        Me.tblHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 27.5!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(1109.0!, 25.0!)
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblQuestion, Me.lblNominal_value, Me.lblLower_limit, Me.lblUpper_limit, Me.lblEntered_value, Me.lblDeviation, Me.lblStatus, Me.lblEmployee_no, Me.lblFinsihed_date})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'lblQuestion
        '
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Text = "Question"
        Me.lblQuestion.Weight = 2.5R
        '
        'lblNominal_value
        '
        Me.lblNominal_value.Name = "lblNominal_value"
        Me.lblNominal_value.Text = "Nominal value"
        Me.lblNominal_value.Weight = 0.8R
        '
        'lblLower_limit
        '
        Me.lblLower_limit.Name = "lblLower_limit"
        Me.lblLower_limit.Text = "Lower limit"
        Me.lblLower_limit.Weight = 0.8R
        '
        'lblUpper_limit
        '
        Me.lblUpper_limit.Name = "lblUpper_limit"
        Me.lblUpper_limit.Text = "Upper limit"
        Me.lblUpper_limit.Weight = 0.8R
        '
        'lblEntered_value
        '
        Me.lblEntered_value.Name = "lblEntered_value"
        Me.lblEntered_value.Text = "Entered value"
        Me.lblEntered_value.Weight = 0.9R
        '
        'lblDeviation
        '
        Me.lblDeviation.Name = "lblDeviation"
        Me.lblDeviation.Text = "Deviation"
        Me.lblDeviation.Weight = 1.6R
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Text = "Status"
        Me.lblStatus.Weight = 0.9R
        '
        'lblEmployee_no
        '
        Me.lblEmployee_no.Name = "lblEmployee_no"
        Me.lblEmployee_no.Text = "Employee"
        Me.lblEmployee_no.Weight = 0.8R
        '
        'lblFinsihed_date
        '
        Me.lblFinsihed_date.Name = "lblFinsihed_date"
        Me.lblFinsihed_date.Text = "Finished"
        Me.lblFinsihed_date.Weight = 1.0R
        '
        'fensavo_report_checklist_follow_up_main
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
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblQuestion As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNominal_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblLower_limit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblUpper_limit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblEntered_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDeviation As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblEmployee_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFinsihed_date As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellQuestion As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNominal_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellLower_limit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUpper_limit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEntered_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDeviation As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStatus As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEmployee_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFinsihed_date As DevExpress.XtraReports.UI.XRTableCell
End Class
