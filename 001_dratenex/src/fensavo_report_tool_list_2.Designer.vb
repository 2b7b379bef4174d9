<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_tool_list_2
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
        Me.cellValue_9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue_12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle_extra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCreated_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool_type = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTool_marginal_to_interval_head = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblServices = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblService1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblService2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblService3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblService4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblService5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellTool = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTool_description = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTool_type = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblIB_counter = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblCounter = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTotal_counter = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblService = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblService_date = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblService_interval = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblService_counter = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRemaining_to_service = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblAcheived_interval = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellValue_1, Me.cellValue_2, Me.cellValue_3, Me.cellValue_4, Me.cellValue_5, Me.cellValue_6, Me.cellValue_7, Me.cellValue_8, Me.cellValue_9, Me.cellValue_10, Me.cellValue_11, Me.cellValue_12})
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
        'cellValue_9
        '
        Me.cellValue_9.Name = "cellValue_9"
        Me.cellValue_9.Weight = 1.0R
        '
        'cellValue_10
        '
        Me.cellValue_10.Name = "cellValue_10"
        Me.cellValue_10.Weight = 1.0R
        '
        'cellValue_11
        '
        Me.cellValue_11.Name = "cellValue_11"
        Me.cellValue_11.Weight = 1.0R
        '
        'cellValue_12
        '
        Me.cellValue_12.Name = "cellValue_12"
        Me.cellValue_12.Weight = 1.0R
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.lblTitle_extra, Me.lblCompany, Me.lblCreated_date, Me.lbDate, Me.lblTool, Me.lblTool_type, Me.lblTool_marginal_to_interval_head, Me.lblServices, Me.lblService1, Me.lblService2, Me.lblService3, Me.lblService4, Me.lblService5, Me.tblHeader})
        Me.ReportHeader.HeightF = 206.5!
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
        'lblTitle_extra
        '
        Me.lblTitle_extra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 27.5!)
        Me.lblTitle_extra.Name = "lblTitle_extra"
        Me.lblTitle_extra.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblTitle_extra.Text = ""
        '
        'lblCompany
        '
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(555.0!, 27.5!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblCompany.Text = ""
        '
        'lblCreated_date
        '
        Me.lblCreated_date.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 49.5!)
        Me.lblCreated_date.Name = "lblCreated_date"
        Me.lblCreated_date.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblCreated_date.Text = ""
        '
        'lbDate
        '
        Me.lbDate.LocationFloat = New DevExpress.Utils.PointFloat(555.0!, 49.5!)
        Me.lbDate.Name = "lbDate"
        Me.lbDate.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lbDate.Text = ""
        '
        'lblTool
        '
        Me.lblTool.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 71.5!)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblTool.Text = ""
        '
        'lblTool_type
        '
        Me.lblTool_type.LocationFloat = New DevExpress.Utils.PointFloat(555.0!, 71.5!)
        Me.lblTool_type.Name = "lblTool_type"
        Me.lblTool_type.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblTool_type.Text = ""
        '
        'lblTool_marginal_to_interval_head
        '
        Me.lblTool_marginal_to_interval_head.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 93.5!)
        Me.lblTool_marginal_to_interval_head.Name = "lblTool_marginal_to_interval_head"
        Me.lblTool_marginal_to_interval_head.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblTool_marginal_to_interval_head.Text = ""
        '
        'lblServices
        '
        Me.lblServices.LocationFloat = New DevExpress.Utils.PointFloat(555.0!, 93.5!)
        Me.lblServices.Name = "lblServices"
        Me.lblServices.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblServices.Text = ""
        '
        'lblService1
        '
        Me.lblService1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 115.5!)
        Me.lblService1.Name = "lblService1"
        Me.lblService1.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblService1.Text = ""
        '
        'lblService2
        '
        Me.lblService2.LocationFloat = New DevExpress.Utils.PointFloat(555.0!, 115.5!)
        Me.lblService2.Name = "lblService2"
        Me.lblService2.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblService2.Text = ""
        '
        'lblService3
        '
        Me.lblService3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.5!)
        Me.lblService3.Name = "lblService3"
        Me.lblService3.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblService3.Text = ""
        '
        'lblService4
        '
        Me.lblService4.LocationFloat = New DevExpress.Utils.PointFloat(555.0!, 137.5!)
        Me.lblService4.Name = "lblService4"
        Me.lblService4.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblService4.Text = ""
        '
        'lblService5
        '
        Me.lblService5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 159.5!)
        Me.lblService5.Name = "lblService5"
        Me.lblService5.SizeF = New System.Drawing.SizeF(550.0!, 22.0!)
        Me.lblService5.Text = ""
        '
        'tblHeader
        '
        Me.tblHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 181.5!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(1109.0!, 25.0!)
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTool, Me.cellTool_description, Me.cellTool_type, Me.lblIB_counter, Me.lblCounter, Me.lblTotal_counter, Me.lblService, Me.lblService_date, Me.lblService_interval, Me.lblService_counter, Me.lblRemaining_to_service, Me.lblAcheived_interval})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'cellTool
        '
        Me.cellTool.Name = "cellTool"
        Me.cellTool.Text = ""
        Me.cellTool.Weight = 1.0R
        '
        'cellTool_description
        '
        Me.cellTool_description.Name = "cellTool_description"
        Me.cellTool_description.Text = ""
        Me.cellTool_description.Weight = 1.0R
        '
        'cellTool_type
        '
        Me.cellTool_type.Name = "cellTool_type"
        Me.cellTool_type.Text = ""
        Me.cellTool_type.Weight = 1.0R
        '
        'lblIB_counter
        '
        Me.lblIB_counter.Name = "lblIB_counter"
        Me.lblIB_counter.Text = ""
        Me.lblIB_counter.Weight = 1.0R
        '
        'lblCounter
        '
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Text = ""
        Me.lblCounter.Weight = 1.0R
        '
        'lblTotal_counter
        '
        Me.lblTotal_counter.Name = "lblTotal_counter"
        Me.lblTotal_counter.Text = ""
        Me.lblTotal_counter.Weight = 1.0R
        '
        'lblService
        '
        Me.lblService.Name = "lblService"
        Me.lblService.Text = ""
        Me.lblService.Weight = 1.0R
        '
        'lblService_date
        '
        Me.lblService_date.Name = "lblService_date"
        Me.lblService_date.Text = ""
        Me.lblService_date.Weight = 1.0R
        '
        'lblService_interval
        '
        Me.lblService_interval.Name = "lblService_interval"
        Me.lblService_interval.Text = ""
        Me.lblService_interval.Weight = 1.0R
        '
        'lblService_counter
        '
        Me.lblService_counter.Name = "lblService_counter"
        Me.lblService_counter.Text = ""
        Me.lblService_counter.Weight = 1.0R
        '
        'lblRemaining_to_service
        '
        Me.lblRemaining_to_service.Name = "lblRemaining_to_service"
        Me.lblRemaining_to_service.Text = ""
        Me.lblRemaining_to_service.Weight = 1.0R
        '
        'lblAcheived_interval
        '
        Me.lblAcheived_interval.Name = "lblAcheived_interval"
        Me.lblAcheived_interval.Text = ""
        Me.lblAcheived_interval.Weight = 1.0R
        '
        'fensavo_report_tool_list_2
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
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool_type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTool_marginal_to_interval_head As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblServices As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblService1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblService2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblService3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblService4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblService5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTool As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTool_description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTool_type As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblIB_counter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCounter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTotal_counter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblService As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblService_date As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblService_interval As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblService_counter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRemaining_to_service As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAcheived_interval As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents cellValue_9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue_12 As DevExpress.XtraReports.UI.XRTableCell
End Class
