<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fensavo_report_material_recipt
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_material_recipt))
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrintDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMaterial = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblOrder_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrint_date_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCustomer = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPart_description = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMachine = New DevExpress.XtraReports.UI.XRLabel()
        Me.materialinfo = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 82.23254!
        Me.Detail.HierarchyPrintOptions.Indent = 50.8!
        Me.Detail.Name = "Detail"
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[materialinfo]")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(35.71875!, 0.0!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(659.2811!, 82.23254!)
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel11, Me.lblPrintDate, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.lblMaterial, Me.XrLine2, Me.lblOrder_no, Me.lblPrint_date_label, Me.lblCustomer, Me.lblPart_no, Me.lblPart_description, Me.lblMachine})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 624.6285!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_work_order].[machine_id]")})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(294.8749!, 411.1627!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(425.1251!, 82.23254!)
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_work_order].[work_order_no]")})
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(294.8749!, 0!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(425.1251!, 82.23251!)
        Me.XrLabel11.Text = "XrLabel11"
        '
        'lblPrintDate
        '
        Me.lblPrintDate.Dpi = 254.0!
        Me.lblPrintDate.LocationFloat = New DevExpress.Utils.PointFloat(294.8749!, 82.23247!)
        Me.lblPrintDate.Multiline = True
        Me.lblPrintDate.Name = "lblPrintDate"
        Me.lblPrintDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPrintDate.SizeF = New System.Drawing.SizeF(425.1251!, 82.23253!)
        Me.lblPrintDate.Text = "lblPrintDate"
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_work_order].[customer_name]")})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(294.8749!, 164.465!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(425.1251!, 82.23254!)
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_work_order].[part_no]")})
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(294.8749!, 246.6976!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(425.1251!, 82.23259!)
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[object_work_order].[part_description]")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(294.8749!, 328.9301!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(425.1251!, 82.23254!)
        Me.XrLabel8.Text = "XrLabel8"
        '
        'lblMaterial
        '
        Me.lblMaterial.Dpi = 254.0!
        Me.lblMaterial.LocationFloat = New DevExpress.Utils.PointFloat(0!, 535.7285!)
        Me.lblMaterial.Multiline = True
        Me.lblMaterial.Name = "lblMaterial"
        Me.lblMaterial.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMaterial.SizeF = New System.Drawing.SizeF(254.0!, 82.23251!)
        Me.lblMaterial.Text = "Material"
        '
        'XrLine2
        '
        Me.XrLine2.BorderWidth = 0!
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0!, 493.3952!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(706.9166!, 42.33331!)
        Me.XrLine2.StylePriority.UseBorderWidth = False
        '
        'lblOrder_no
        '
        Me.lblOrder_no.Dpi = 254.0!
        Me.lblOrder_no.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblOrder_no.Multiline = True
        Me.lblOrder_no.Name = "lblOrder_no"
        Me.lblOrder_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblOrder_no.SizeF = New System.Drawing.SizeF(294.8749!, 82.23251!)
        Me.lblOrder_no.Text = "OrderNR"
        '
        'lblPrint_date_label
        '
        Me.lblPrint_date_label.Dpi = 254.0!
        Me.lblPrint_date_label.LocationFloat = New DevExpress.Utils.PointFloat(0!, 82.23251!)
        Me.lblPrint_date_label.Multiline = True
        Me.lblPrint_date_label.Name = "lblPrint_date_label"
        Me.lblPrint_date_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPrint_date_label.SizeF = New System.Drawing.SizeF(294.8749!, 82.23252!)
        Me.lblPrint_date_label.Text = "Datum"
        '
        'lblCustomer
        '
        Me.lblCustomer.Dpi = 254.0!
        Me.lblCustomer.LocationFloat = New DevExpress.Utils.PointFloat(0!, 164.465!)
        Me.lblCustomer.Multiline = True
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCustomer.SizeF = New System.Drawing.SizeF(294.8749!, 82.2325!)
        Me.lblCustomer.Text = "Kund"
        '
        'lblPart_no
        '
        Me.lblPart_no.Dpi = 254.0!
        Me.lblPart_no.LocationFloat = New DevExpress.Utils.PointFloat(2.018611E-05!, 246.6976!)
        Me.lblPart_no.Multiline = True
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPart_no.SizeF = New System.Drawing.SizeF(294.8749!, 82.23253!)
        Me.lblPart_no.Text = "Artikelnummer"
        '
        'lblPart_description
        '
        Me.lblPart_description.Dpi = 254.0!
        Me.lblPart_description.LocationFloat = New DevExpress.Utils.PointFloat(0!, 328.9301!)
        Me.lblPart_description.Multiline = True
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPart_description.SizeF = New System.Drawing.SizeF(294.8749!, 82.23254!)
        Me.lblPart_description.Text = "Artikelbeskrivning:"
        '
        'lblMachine
        '
        Me.lblMachine.Dpi = 254.0!
        Me.lblMachine.LocationFloat = New DevExpress.Utils.PointFloat(0!, 411.1627!)
        Me.lblMachine.Multiline = True
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMachine.SizeF = New System.Drawing.SizeF(294.8749!, 82.23248!)
        Me.lblMachine.Text = "Maskin"
        '
        'materialinfo
        '
        Me.materialinfo.DataMember = "object_work_order_materials"
        Me.materialinfo.Expression = "[material_no] + ' - ' + [material_desc]"
        Me.materialinfo.Name = "materialinfo"
        '
        'fensavo_report_material_recipt
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.GroupHeader1})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.materialinfo})
        Me.DataMember = "object_work_order_materials"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 25, 25)
        Me.PageHeight = 2000
        Me.PageWidth = 720
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 25.0!
        Me.Version = "19.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblMaterial As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblOrder_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrint_date_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrintDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents materialinfo As DevExpress.XtraReports.UI.CalculatedField
End Class
