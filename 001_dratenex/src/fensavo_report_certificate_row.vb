''' <summary>
''' Designer-built report. Table and header are 807 wide, which is the 827 page width minus the 10
''' left and 10 right margins. Widening either spills past the printable area.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class fensavo_report_certificate_row
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' InitializeComponent must run first; until then every cell field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReports 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no non-visual components were added, and is disposed only
        ' on an explicit Dispose, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            ' Releases the container of non-visual components; InitializeComponent never assigns
            ' components, so for this class the guard above skips this call.
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the base report's own cleanup happens on both
        ' paths.
        MyBase.Dispose(disposing)
    End Sub

    '為設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為設計工具所需的程序
    '可以使用設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_production_order_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_production_order_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_raw_material_batch_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_raw_material_batch_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_production_date_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_production_date = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_machine_text_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_machine_text = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_property_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_value_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_unit_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_mean_outer_diameter_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_mean_outer_diameter_standard = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_mean_outer_diameter_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_mean_outer_diameter_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_min_wall_thickness_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_min_wall_thickness_standard = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_min_wall_thickness_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_min_wall_thickness_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_max_wall_thickness_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_max_wall_thickness_standard = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_max_wall_thickness_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_max_wall_thickness_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCell_cross_link_degree_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_cross_link_degree_standard = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_cross_link_degree_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCell_cross_link_degree_unit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel_production_data_header = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLabel_production_data_header})
        Me.Detail.HeightF = 182.2917!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow7, Me.XrTableRow6, Me.XrTableRow5, Me.XrTableRow4, Me.XrTableRow3, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(807.0!, 157.2916!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_production_order_no_label, Me.XrCell_production_order_no, Me.XrCell_raw_material_batch_no_label, Me.XrCell_raw_material_batch_no})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrCell_production_order_no_label
        '
        Me.XrCell_production_order_no_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_production_order_no_label.Name = "XrCell_production_order_no_label"
        Me.XrCell_production_order_no_label.StylePriority.UseBorders = False
        Me.XrCell_production_order_no_label.Text = "Production Order No"
        Me.XrCell_production_order_no_label.Weight = 1.0R
        '
        'XrCell_production_order_no
        '
        Me.XrCell_production_order_no.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_production_order_no.Name = "XrCell_production_order_no"
        Me.XrCell_production_order_no.StylePriority.UseBorders = False
        Me.XrCell_production_order_no.Text = "XrCell_production_order_no"
        Me.XrCell_production_order_no.Weight = 1.0R
        '
        'XrCell_raw_material_batch_no_label
        '
        Me.XrCell_raw_material_batch_no_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_raw_material_batch_no_label.Name = "XrCell_raw_material_batch_no_label"
        Me.XrCell_raw_material_batch_no_label.StylePriority.UseBorders = False
        Me.XrCell_raw_material_batch_no_label.Text = "Raw material batch No"
        Me.XrCell_raw_material_batch_no_label.Weight = 1.0R
        '
        'XrCell_raw_material_batch_no
        '
        Me.XrCell_raw_material_batch_no.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_raw_material_batch_no.Name = "XrCell_raw_material_batch_no"
        Me.XrCell_raw_material_batch_no.StylePriority.UseBorders = False
        Me.XrCell_raw_material_batch_no.Text = "XrCell_raw_material_batch_no"
        Me.XrCell_raw_material_batch_no.Weight = 1.0R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_production_date_label, Me.XrCell_production_date, Me.XrCell_machine_text_label, Me.XrCell_machine_text})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrCell_production_date_label
        '
        Me.XrCell_production_date_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_production_date_label.Name = "XrCell_production_date_label"
        Me.XrCell_production_date_label.StylePriority.UseBorders = False
        Me.XrCell_production_date_label.Text = "Production Date"
        Me.XrCell_production_date_label.Weight = 1.0R
        '
        'XrCell_production_date
        '
        Me.XrCell_production_date.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_production_date.Name = "XrCell_production_date"
        Me.XrCell_production_date.StylePriority.UseBorders = False
        Me.XrCell_production_date.Text = "XrCell_production_date"
        Me.XrCell_production_date.Weight = 1.0R
        '
        'XrCell_machine_text_label
        '
        Me.XrCell_machine_text_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_machine_text_label.Name = "XrCell_machine_text_label"
        Me.XrCell_machine_text_label.StylePriority.UseBorders = False
        Me.XrCell_machine_text_label.Text = "XrCell_machine_text_label"
        Me.XrCell_machine_text_label.Weight = 1.0R
        '
        'XrCell_machine_text
        '
        Me.XrCell_machine_text.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_machine_text.Name = "XrCell_machine_text"
        Me.XrCell_machine_text.StylePriority.UseBorders = False
        Me.XrCell_machine_text.Text = "XrCell_machine_text"
        Me.XrCell_machine_text.Weight = 1.0R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_property_label, Me.XrTableCell22, Me.XrCell_value_label, Me.XrCell_unit_label})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrCell_property_label
        '
        Me.XrCell_property_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_property_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCell_property_label.Name = "XrCell_property_label"
        Me.XrCell_property_label.StylePriority.UseBorders = False
        Me.XrCell_property_label.StylePriority.UseFont = False
        Me.XrCell_property_label.Text = "Property"
        Me.XrCell_property_label.Weight = 1.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = CType(DevExpress.XtraPrinting.BorderSide.Top, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.Weight = 1.0R
        '
        'XrCell_value_label
        '
        Me.XrCell_value_label.Borders = CType(DevExpress.XtraPrinting.BorderSide.Top, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_value_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCell_value_label.Name = "XrCell_value_label"
        Me.XrCell_value_label.StylePriority.UseBorders = False
        Me.XrCell_value_label.StylePriority.UseFont = False
        Me.XrCell_value_label.Text = "Value"
        Me.XrCell_value_label.Weight = 1.0R
        '
        'XrCell_unit_label
        '
        Me.XrCell_unit_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_unit_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCell_unit_label.Name = "XrCell_unit_label"
        Me.XrCell_unit_label.StylePriority.UseBorders = False
        Me.XrCell_unit_label.StylePriority.UseFont = False
        Me.XrCell_unit_label.Text = "Unit"
        Me.XrCell_unit_label.Weight = 1.0R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_mean_outer_diameter_label, Me.XrCell_mean_outer_diameter_standard, Me.XrCell_mean_outer_diameter_value, Me.XrCell_mean_outer_diameter_unit})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrCell_mean_outer_diameter_label
        '
        Me.XrCell_mean_outer_diameter_label.Borders = CType(DevExpress.XtraPrinting.BorderSide.Left, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_mean_outer_diameter_label.Name = "XrCell_mean_outer_diameter_label"
        Me.XrCell_mean_outer_diameter_label.StylePriority.UseBorders = False
        Me.XrCell_mean_outer_diameter_label.Text = "Mean outer diameter"
        Me.XrCell_mean_outer_diameter_label.Weight = 1.0R
        '
        'XrCell_mean_outer_diameter_standard
        '
        Me.XrCell_mean_outer_diameter_standard.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_mean_outer_diameter_standard.Name = "XrCell_mean_outer_diameter_standard"
        Me.XrCell_mean_outer_diameter_standard.StylePriority.UseBorders = False
        Me.XrCell_mean_outer_diameter_standard.Text = "EN ISO 3126"
        Me.XrCell_mean_outer_diameter_standard.Weight = 1.0R
        '
        'XrCell_mean_outer_diameter_value
        '
        Me.XrCell_mean_outer_diameter_value.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_mean_outer_diameter_value.Name = "XrCell_mean_outer_diameter_value"
        Me.XrCell_mean_outer_diameter_value.StylePriority.UseBorders = False
        Me.XrCell_mean_outer_diameter_value.Text = "XrCell_mean_outer_diameter_value"
        Me.XrCell_mean_outer_diameter_value.Weight = 1.0R
        '
        'XrCell_mean_outer_diameter_unit
        '
        Me.XrCell_mean_outer_diameter_unit.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_mean_outer_diameter_unit.Name = "XrCell_mean_outer_diameter_unit"
        Me.XrCell_mean_outer_diameter_unit.StylePriority.UseBorders = False
        Me.XrCell_mean_outer_diameter_unit.Text = "mm"
        Me.XrCell_mean_outer_diameter_unit.Weight = 1.0R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_min_wall_thickness_label, Me.XrCell_min_wall_thickness_standard, Me.XrCell_min_wall_thickness_value, Me.XrCell_min_wall_thickness_unit})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrCell_min_wall_thickness_label
        '
        Me.XrCell_min_wall_thickness_label.Borders = CType(DevExpress.XtraPrinting.BorderSide.Left, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_min_wall_thickness_label.Name = "XrCell_min_wall_thickness_label"
        Me.XrCell_min_wall_thickness_label.StylePriority.UseBorders = False
        Me.XrCell_min_wall_thickness_label.Text = "Min wall thickness"
        Me.XrCell_min_wall_thickness_label.Weight = 1.0R
        '
        'XrCell_min_wall_thickness_standard
        '
        Me.XrCell_min_wall_thickness_standard.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_min_wall_thickness_standard.Name = "XrCell_min_wall_thickness_standard"
        Me.XrCell_min_wall_thickness_standard.StylePriority.UseBorders = False
        Me.XrCell_min_wall_thickness_standard.Text = "EN ISO 3126"
        Me.XrCell_min_wall_thickness_standard.Weight = 1.0R
        '
        'XrCell_min_wall_thickness_value
        '
        Me.XrCell_min_wall_thickness_value.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_min_wall_thickness_value.Name = "XrCell_min_wall_thickness_value"
        Me.XrCell_min_wall_thickness_value.StylePriority.UseBorders = False
        Me.XrCell_min_wall_thickness_value.Text = "XrCell_min_wall_thickness_value"
        Me.XrCell_min_wall_thickness_value.Weight = 1.0R
        '
        'XrCell_min_wall_thickness_unit
        '
        Me.XrCell_min_wall_thickness_unit.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_min_wall_thickness_unit.Name = "XrCell_min_wall_thickness_unit"
        Me.XrCell_min_wall_thickness_unit.StylePriority.UseBorders = False
        Me.XrCell_min_wall_thickness_unit.Text = "mm"
        Me.XrCell_min_wall_thickness_unit.Weight = 1.0R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_max_wall_thickness_label, Me.XrCell_max_wall_thickness_standard, Me.XrCell_max_wall_thickness_value, Me.XrCell_max_wall_thickness_unit})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrCell_max_wall_thickness_label
        '
        Me.XrCell_max_wall_thickness_label.Borders = CType(DevExpress.XtraPrinting.BorderSide.Left, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_max_wall_thickness_label.Name = "XrCell_max_wall_thickness_label"
        Me.XrCell_max_wall_thickness_label.StylePriority.UseBorders = False
        Me.XrCell_max_wall_thickness_label.Text = "Max wall thickness"
        Me.XrCell_max_wall_thickness_label.Weight = 1.0R
        '
        'XrCell_max_wall_thickness_standard
        '
        Me.XrCell_max_wall_thickness_standard.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_max_wall_thickness_standard.Name = "XrCell_max_wall_thickness_standard"
        Me.XrCell_max_wall_thickness_standard.StylePriority.UseBorders = False
        Me.XrCell_max_wall_thickness_standard.Text = "EN ISO 3126"
        Me.XrCell_max_wall_thickness_standard.Weight = 1.0R
        '
        'XrCell_max_wall_thickness_value
        '
        Me.XrCell_max_wall_thickness_value.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_max_wall_thickness_value.Name = "XrCell_max_wall_thickness_value"
        Me.XrCell_max_wall_thickness_value.StylePriority.UseBorders = False
        Me.XrCell_max_wall_thickness_value.Text = "XrCell_max_wall_thickness_value"
        Me.XrCell_max_wall_thickness_value.Weight = 1.0R
        '
        'XrCell_max_wall_thickness_unit
        '
        Me.XrCell_max_wall_thickness_unit.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_max_wall_thickness_unit.Name = "XrCell_max_wall_thickness_unit"
        Me.XrCell_max_wall_thickness_unit.StylePriority.UseBorders = False
        Me.XrCell_max_wall_thickness_unit.Text = "mm"
        Me.XrCell_max_wall_thickness_unit.Weight = 1.0R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCell_cross_link_degree_label, Me.XrCell_cross_link_degree_standard, Me.XrCell_cross_link_degree_value, Me.XrCell_cross_link_degree_unit})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrCell_cross_link_degree_label
        '
        Me.XrCell_cross_link_degree_label.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_cross_link_degree_label.Name = "XrCell_cross_link_degree_label"
        Me.XrCell_cross_link_degree_label.StylePriority.UseBorders = False
        Me.XrCell_cross_link_degree_label.Text = "Cross link degree"
        Me.XrCell_cross_link_degree_label.Weight = 1.0R
        '
        'XrCell_cross_link_degree_standard
        '
        Me.XrCell_cross_link_degree_standard.Borders = CType(DevExpress.XtraPrinting.BorderSide.Bottom, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_cross_link_degree_standard.Name = "XrCell_cross_link_degree_standard"
        Me.XrCell_cross_link_degree_standard.StylePriority.UseBorders = False
        Me.XrCell_cross_link_degree_standard.Text = "EN ISO 10147"
        Me.XrCell_cross_link_degree_standard.Weight = 1.0R
        '
        'XrCell_cross_link_degree_value
        '
        Me.XrCell_cross_link_degree_value.Borders = CType(DevExpress.XtraPrinting.BorderSide.Bottom, DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_cross_link_degree_value.Name = "XrCell_cross_link_degree_value"
        Me.XrCell_cross_link_degree_value.StylePriority.UseBorders = False
        Me.XrCell_cross_link_degree_value.Text = "XrCell_cross_link_degree_value"
        Me.XrCell_cross_link_degree_value.Weight = 1.0R
        '
        'XrCell_cross_link_degree_unit
        '
        Me.XrCell_cross_link_degree_unit.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrCell_cross_link_degree_unit.Name = "XrCell_cross_link_degree_unit"
        Me.XrCell_cross_link_degree_unit.StylePriority.UseBorders = False
        Me.XrCell_cross_link_degree_unit.Text = "%"
        Me.XrCell_cross_link_degree_unit.Weight = 1.0R
        '
        'XrLabel_production_data_header
        '
        Me.XrLabel_production_data_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel_production_data_header.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel_production_data_header.Name = "XrLabel_production_data_header"
        Me.XrLabel_production_data_header.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabel_production_data_header.SizeF = New System.Drawing.SizeF(807.0!, 23.0!)
        Me.XrLabel_production_data_header.StylePriority.UseFont = False
        Me.XrLabel_production_data_header.StylePriority.UsePadding = False
        Me.XrLabel_production_data_header.StylePriority.UseTextAlignment = False
        Me.XrLabel_production_data_header.Text = "Production Data"
        Me.XrLabel_production_data_header.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 10.0!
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
        'fensavo_report_certificate_row
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "17.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Every value cell, and the machine label, keeps its own name as Text, so a cell left unset
    ''' prints that name.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Both margin bands are 10 high to match Margins(10, 10, 10, 10); on the 1169-high A4 page
    ''' this leaves 1149 for content.
    ''' </summary>
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Placed at y = 23, directly under the 23-high header label. Together they reach 23 + 157.2916
    ''' = 180.2916, inside the Detail height of 182.2917. Seven rows of weight 1 give each row about
    ''' 22.47, and four cells of weight 1 give each column 807 / 4 = 201.75.
    ''' </summary>
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' Rows print in the order passed to Rows.AddRange (1, 7, 6, 5, 4, 3, 2), not in the order of
    ''' their numbers. Renaming or reordering must follow that list.
    ''' </summary>
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_production_order_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_production_order_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_raw_material_batch_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_raw_material_batch_no As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_production_date_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_production_date As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_machine_text_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_machine_text As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' This cell uses bold Microsoft Sans Serif 9.75 and sets UseFont to True, so it overrides the
    ''' table's Arial 9. XrCell_value_label and XrCell_unit_label do the same, but XrTableCell22
    ''' keeps the table font.
    ''' </summary>
    Friend WithEvents XrCell_property_label As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Untitled header cell above the standard column; it only carries the top border.
    ''' </summary>
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_value_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_unit_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_mean_outer_diameter_label As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The standard and unit cells hold fixed text set here. Only the value cells show their own
    ''' names as placeholders.
    ''' </summary>
    Friend WithEvents XrCell_mean_outer_diameter_standard As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Inner cells of the measurement rows have no borders. Only the outer cells draw Left or
    ''' Right, so the block shows no inner grid lines.
    ''' </summary>
    Friend WithEvents XrCell_mean_outer_diameter_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_mean_outer_diameter_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_min_wall_thickness_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_min_wall_thickness_standard As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_min_wall_thickness_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_min_wall_thickness_unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCell_max_wall_thickness_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_max_wall_thickness_standard As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_max_wall_thickness_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_max_wall_thickness_unit As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Cells override the table's borders, so rows 1–2 and rows 6–2 each draw as one closed box.
    ''' </summary>
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' The last printed row adds Bottom to all four cells, which closes the lower box. Its unit is
    ''' "%" rather than "mm".
    ''' </summary>
    Friend WithEvents XrCell_cross_link_degree_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_cross_link_degree_standard As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_cross_link_degree_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCell_cross_link_degree_unit As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The header is 807 wide like the table, and its left padding of 5 equals the table's cell
    ''' padding. This keeps the header text aligned with the first column's text.
    ''' </summary>
    Friend WithEvents XrLabel_production_data_header As DevExpress.XtraReports.UI.XRLabel
End Class
