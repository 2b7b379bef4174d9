''' <summary>
''' Report layout in hundredths of an inch (Dpi 100). A4 is 827 wide and the side margins are 10
''' each, which leaves 807. Every full-width table, line and subreport uses that width, so widening
''' one makes it spill past the printable area.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class fensavo_green_card_report
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds every band and control through InitializeComponent. At print time the report fills
    ''' the bracketed cell texts, such as [art_ben], from data fields. The green card number cell
    ''' instead uses the [?green_card_no] form, which DevExpress reads as a report parameter.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' InitializeComponent never creates components, so it can be Nothing here. Managed parts
        ' are released only when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base report still cleans up.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrSubreport_t_order_text = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_detail_opnr_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_op_description_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_card_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_signature_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrSubreport_op_section = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_detail_part_description_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_part_description = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_planned_amount_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_planned_amount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_production_order_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_production_order = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_detail_revision_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_revision = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_counter_value_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_counter_value = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_green_card_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_green_card_no = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel_part_no = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_detail_part_no_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.SubBand1 = New DevExpress.XtraReports.UI.SubBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_detail_next_operation_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_p_group_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_operation_description_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_detail_operation_card_no_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SubBand2 = New DevExpress.XtraReports.UI.SubBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell_header_warehouse_label = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell_header_warehouse = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SubBand3 = New DevExpress.XtraReports.UI.SubBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel_header_machine_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_header_machine_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_create_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_header_version = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel_header_text = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport_t_order_text, Me.XrTable2, Me.XrSubreport_op_section, Me.XrTable1, Me.XrLabel_part_no, Me.XrLabel_detail_part_no_label})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 175.25!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SubBands.AddRange(New DevExpress.XtraReports.UI.SubBand() {Me.SubBand1, Me.SubBand2, Me.SubBand3})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrSubreport_t_order_text
        '
        Me.XrSubreport_t_order_text.Dpi = 100.0!
        Me.XrSubreport_t_order_text.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 94.87498!)
        Me.XrSubreport_t_order_text.Name = "XrSubreport_t_order_text"
        Me.XrSubreport_t_order_text.SizeF = New System.Drawing.SizeF(807.0001!, 23.0!)
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 117.875!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(807.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_detail_opnr_label, Me.XrTableCell_detail_op_description_label, Me.XrTableCell_detail_card_no_label, Me.XrTableCell_signature_label})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell_detail_opnr_label
        '
        Me.XrTableCell_detail_opnr_label.Dpi = 100.0!
        Me.XrTableCell_detail_opnr_label.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_detail_opnr_label.Name = "XrTableCell_detail_opnr_label"
        Me.XrTableCell_detail_opnr_label.StylePriority.UseFont = False
        Me.XrTableCell_detail_opnr_label.StylePriority.UseTextAlignment = False
        Me.XrTableCell_detail_opnr_label.Text = "Op-nr"
        Me.XrTableCell_detail_opnr_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_detail_opnr_label.Weight = 2.92083243776628R
        '
        'XrTableCell_detail_op_description_label
        '
        Me.XrTableCell_detail_op_description_label.Dpi = 100.0!
        Me.XrTableCell_detail_op_description_label.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_detail_op_description_label.Name = "XrTableCell_detail_op_description_label"
        Me.XrTableCell_detail_op_description_label.StylePriority.UseFont = False
        Me.XrTableCell_detail_op_description_label.StylePriority.UseTextAlignment = False
        Me.XrTableCell_detail_op_description_label.Text = "Op-Benämning"
        Me.XrTableCell_detail_op_description_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_detail_op_description_label.Weight = 5.076393055898026R
        '
        'XrTableCell_detail_card_no_label
        '
        Me.XrTableCell_detail_card_no_label.Dpi = 100.0!
        Me.XrTableCell_detail_card_no_label.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_detail_card_no_label.Name = "XrTableCell_detail_card_no_label"
        Me.XrTableCell_detail_card_no_label.StylePriority.UseFont = False
        Me.XrTableCell_detail_card_no_label.StylePriority.UseTextAlignment = False
        Me.XrTableCell_detail_card_no_label.Text = "Rapportnummer"
        Me.XrTableCell_detail_card_no_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_detail_card_no_label.Weight = 2.484026567407012R
        '
        'XrTableCell_signature_label
        '
        Me.XrTableCell_signature_label.Dpi = 100.0!
        Me.XrTableCell_signature_label.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell_signature_label.Name = "XrTableCell_signature_label"
        Me.XrTableCell_signature_label.StylePriority.UseFont = False
        Me.XrTableCell_signature_label.StylePriority.UseTextAlignment = False
        Me.XrTableCell_signature_label.Text = "Godk. Sign"
        Me.XrTableCell_signature_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell_signature_label.Weight = 1.5145843025534358R
        '
        'XrSubreport_op_section
        '
        Me.XrSubreport_op_section.Dpi = 100.0!
        Me.XrSubreport_op_section.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 142.875!)
        Me.XrSubreport_op_section.Name = "XrSubreport_op_section"
        Me.XrSubreport_op_section.SizeF = New System.Drawing.SizeF(807.0001!, 21.95833!)
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 44.87498!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(807.0001!, 50.0!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_detail_part_description_label, Me.XrTableCell_detail_part_description, Me.XrTableCell_detail_planned_amount_label, Me.XrTableCell_detail_planned_amount, Me.XrTableCell_detail_production_order_label, Me.XrTableCell_detail_production_order})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell_detail_part_description_label
        '
        Me.XrTableCell_detail_part_description_label.Dpi = 100.0!
        Me.XrTableCell_detail_part_description_label.Name = "XrTableCell_detail_part_description_label"
        Me.XrTableCell_detail_part_description_label.Text = "Benämning:"
        Me.XrTableCell_detail_part_description_label.Weight = 0.5709419433183867R
        '
        'XrTableCell_detail_part_description
        '
        Me.XrTableCell_detail_part_description.Dpi = 100.0!
        Me.XrTableCell_detail_part_description.Name = "XrTableCell_detail_part_description"
        Me.XrTableCell_detail_part_description.Text = "[art_ben]"
        Me.XrTableCell_detail_part_description.Weight = 1.4290580566816133R
        '
        'XrTableCell_detail_planned_amount_label
        '
        Me.XrTableCell_detail_planned_amount_label.Dpi = 100.0!
        Me.XrTableCell_detail_planned_amount_label.Name = "XrTableCell_detail_planned_amount_label"
        Me.XrTableCell_detail_planned_amount_label.Text = "Planerat antal:"
        Me.XrTableCell_detail_planned_amount_label.Weight = 0.721189725613337R
        '
        'XrTableCell_detail_planned_amount
        '
        Me.XrTableCell_detail_planned_amount.Dpi = 100.0!
        Me.XrTableCell_detail_planned_amount.Name = "XrTableCell_detail_planned_amount"
        Me.XrTableCell_detail_planned_amount.Text = "[toh_antal]"
        Me.XrTableCell_detail_planned_amount.Weight = 1.278810274386663R
        '
        'XrTableCell_detail_production_order_label
        '
        Me.XrTableCell_detail_production_order_label.Dpi = 100.0!
        Me.XrTableCell_detail_production_order_label.Name = "XrTableCell_detail_production_order_label"
        Me.XrTableCell_detail_production_order_label.Text = "Torder:"
        Me.XrTableCell_detail_production_order_label.Weight = 0.5198265921004177R
        '
        'XrTableCell_detail_production_order
        '
        Me.XrTableCell_detail_production_order.Dpi = 100.0!
        Me.XrTableCell_detail_production_order.Name = "XrTableCell_detail_production_order"
        Me.XrTableCell_detail_production_order.Text = "[oh_ordernr]"
        Me.XrTableCell_detail_production_order.Weight = 1.4801734078995823R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_detail_revision_label, Me.XrTableCell_detail_revision, Me.XrTableCell_detail_counter_value_label, Me.XrTableCell_detail_counter_value, Me.XrTableCell_detail_green_card_no_label, Me.XrTableCell_detail_green_card_no})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell_detail_revision_label
        '
        Me.XrTableCell_detail_revision_label.Dpi = 100.0!
        Me.XrTableCell_detail_revision_label.Name = "XrTableCell_detail_revision_label"
        Me.XrTableCell_detail_revision_label.Text = "Revision:"
        Me.XrTableCell_detail_revision_label.Weight = 0.5709419433183867R
        '
        'XrTableCell_detail_revision
        '
        Me.XrTableCell_detail_revision.Dpi = 100.0!
        Me.XrTableCell_detail_revision.Name = "XrTableCell_detail_revision"
        Me.XrTableCell_detail_revision.Text = "[art_rev]"
        Me.XrTableCell_detail_revision.Weight = 1.4290580566816133R
        '
        'XrTableCell_detail_counter_value_label
        '
        Me.XrTableCell_detail_counter_value_label.Dpi = 100.0!
        Me.XrTableCell_detail_counter_value_label.Name = "XrTableCell_detail_counter_value_label"
        Me.XrTableCell_detail_counter_value_label.Text = "Mätarställning:"
        Me.XrTableCell_detail_counter_value_label.Weight = 0.721189725613337R
        '
        'XrTableCell_detail_counter_value
        '
        Me.XrTableCell_detail_counter_value.Dpi = 100.0!
        Me.XrTableCell_detail_counter_value.Name = "XrTableCell_detail_counter_value"
        Me.XrTableCell_detail_counter_value.Text = "[counter_value]"
        Me.XrTableCell_detail_counter_value.Weight = 1.278810274386663R
        '
        'XrTableCell_detail_green_card_no_label
        '
        Me.XrTableCell_detail_green_card_no_label.Dpi = 100.0!
        Me.XrTableCell_detail_green_card_no_label.Name = "XrTableCell_detail_green_card_no_label"
        Me.XrTableCell_detail_green_card_no_label.Text = "Kort nr:"
        Me.XrTableCell_detail_green_card_no_label.Weight = 0.5198265921004177R
        '
        'XrTableCell_detail_green_card_no
        '
        Me.XrTableCell_detail_green_card_no.Dpi = 100.0!
        Me.XrTableCell_detail_green_card_no.Name = "XrTableCell_detail_green_card_no"
        Me.XrTableCell_detail_green_card_no.Text = "[?green_card_no]"
        Me.XrTableCell_detail_green_card_no.Weight = 1.4801734078995823R
        '
        'XrLabel_part_no
        '
        Me.XrLabel_part_no.Dpi = 100.0!
        Me.XrLabel_part_no.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel_part_no.LocationFloat = New DevExpress.Utils.PointFloat(76.7917!, 0.0!)
        Me.XrLabel_part_no.Name = "XrLabel_part_no"
        Me.XrLabel_part_no.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_part_no.SizeF = New System.Drawing.SizeF(730.2083!, 44.875!)
        Me.XrLabel_part_no.StylePriority.UseFont = False
        Me.XrLabel_part_no.Text = "[art_artnr]"
        '
        'XrLabel_detail_part_no_label
        '
        Me.XrLabel_detail_part_no_label.Dpi = 100.0!
        Me.XrLabel_detail_part_no_label.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel_detail_part_no_label.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel_detail_part_no_label.Name = "XrLabel_detail_part_no_label"
        Me.XrLabel_detail_part_no_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_detail_part_no_label.SizeF = New System.Drawing.SizeF(76.7917!, 44.87499!)
        Me.XrLabel_detail_part_no_label.StylePriority.UseFont = False
        Me.XrLabel_detail_part_no_label.StylePriority.UseTextAlignment = False
        Me.XrLabel_detail_part_no_label.Text = "Artikelnr"
        Me.XrLabel_detail_part_no_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'SubBand1
        '
        Me.SubBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.SubBand1.Dpi = 100.0!
        Me.SubBand1.HeightF = 26.04167!
        Me.SubBand1.Name = "SubBand1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(807.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_detail_next_operation_no_label, Me.XrTableCell_detail_p_group_label, Me.XrTableCell_detail_operation_description_label, Me.XrTableCell_detail_operation_card_no_label, Me.XrTableCell1})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell_detail_next_operation_no_label
        '
        Me.XrTableCell_detail_next_operation_no_label.Dpi = 100.0!
        Me.XrTableCell_detail_next_operation_no_label.Name = "XrTableCell_detail_next_operation_no_label"
        Me.XrTableCell_detail_next_operation_no_label.Text = "Följande op"
        Me.XrTableCell_detail_next_operation_no_label.Weight = 0.43341605223096735R
        '
        'XrTableCell_detail_p_group_label
        '
        Me.XrTableCell_detail_p_group_label.Dpi = 100.0!
        Me.XrTableCell_detail_p_group_label.Name = "XrTableCell_detail_p_group_label"
        Me.XrTableCell_detail_p_group_label.Text = "P-grupp"
        Me.XrTableCell_detail_p_group_label.Weight = 0.6925084837541048R
        '
        'XrTableCell_detail_operation_description_label
        '
        Me.XrTableCell_detail_operation_description_label.Dpi = 100.0!
        Me.XrTableCell_detail_operation_description_label.Name = "XrTableCell_detail_operation_description_label"
        Me.XrTableCell_detail_operation_description_label.Text = "Op-Benämning"
        Me.XrTableCell_detail_operation_description_label.Weight = 1.95685206011586R
        '
        'XrTableCell_detail_operation_card_no_label
        '
        Me.XrTableCell_detail_operation_card_no_label.Dpi = 100.0!
        Me.XrTableCell_detail_operation_card_no_label.Name = "XrTableCell_detail_operation_card_no_label"
        Me.XrTableCell_detail_operation_card_no_label.Text = "Rapportnummer"
        Me.XrTableCell_detail_operation_card_no_label.Weight = 0.9575440630229384R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 0.5838433029366161R
        '
        'SubBand2
        '
        Me.SubBand2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.SubBand2.Dpi = 100.0!
        Me.SubBand2.HeightF = 29.16667!
        Me.SubBand2.Name = "SubBand2"
        '
        'XrTable4
        '
        Me.XrTable4.Dpi = 100.0!
        Me.XrTable4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(807.0!, 25.0!)
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell_header_warehouse_label, Me.XrTableCell_header_warehouse})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell_header_warehouse_label
        '
        Me.XrTableCell_header_warehouse_label.Dpi = 100.0!
        Me.XrTableCell_header_warehouse_label.Name = "XrTableCell_header_warehouse_label"
        Me.XrTableCell_header_warehouse_label.Text = "Lagerplats:"
        Me.XrTableCell_header_warehouse_label.Weight = 0.8744183376963629R
        '
        'XrTableCell_header_warehouse
        '
        Me.XrTableCell_header_warehouse.Dpi = 100.0!
        Me.XrTableCell_header_warehouse.Name = "XrTableCell_header_warehouse"
        Me.XrTableCell_header_warehouse.Text = "[warehouse]"
        Me.XrTableCell_header_warehouse.Weight = 7.195581967479418R
        '
        'SubBand3
        '
        Me.SubBand3.Dpi = 100.0!
        Me.SubBand3.HeightF = 14.58333!
        Me.SubBand3.Name = "SubBand3"
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 10.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 10.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel_header_machine_id, Me.XrLabel_header_machine_label, Me.XrLabel_create_date, Me.XrLabel_header_version, Me.XrLabel_header_text})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 59.45834!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 34.45834!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(807.0001!, 23.0!)
        '
        'XrLabel_header_machine_id
        '
        Me.XrLabel_header_machine_id.Dpi = 100.0!
        Me.XrLabel_header_machine_id.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel_header_machine_id.LocationFloat = New DevExpress.Utils.PointFloat(76.7917!, 11.45833!)
        Me.XrLabel_header_machine_id.Name = "XrLabel_header_machine_id"
        Me.XrLabel_header_machine_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_header_machine_id.SizeF = New System.Drawing.SizeF(235.4167!, 23.0!)
        Me.XrLabel_header_machine_id.StylePriority.UseFont = False
        Me.XrLabel_header_machine_id.StylePriority.UseTextAlignment = False
        Me.XrLabel_header_machine_id.Text = "[machine_id]"
        Me.XrLabel_header_machine_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel_header_machine_label
        '
        Me.XrLabel_header_machine_label.Dpi = 100.0!
        Me.XrLabel_header_machine_label.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel_header_machine_label.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 11.45833!)
        Me.XrLabel_header_machine_label.Name = "XrLabel_header_machine_label"
        Me.XrLabel_header_machine_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_header_machine_label.SizeF = New System.Drawing.SizeF(76.7917!, 23.0!)
        Me.XrLabel_header_machine_label.StylePriority.UseFont = False
        Me.XrLabel_header_machine_label.StylePriority.UseTextAlignment = False
        Me.XrLabel_header_machine_label.Text = "Maskin"
        Me.XrLabel_header_machine_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel_create_date
        '
        Me.XrLabel_create_date.Dpi = 100.0!
        Me.XrLabel_create_date.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel_create_date.LocationFloat = New DevExpress.Utils.PointFloat(575.4167!, 16.66667!)
        Me.XrLabel_create_date.Name = "XrLabel_create_date"
        Me.XrLabel_create_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_create_date.SizeF = New System.Drawing.SizeF(231.5834!, 17.79166!)
        Me.XrLabel_create_date.StylePriority.UseFont = False
        Me.XrLabel_create_date.StylePriority.UseTextAlignment = False
        Me.XrLabel_create_date.Text = "2017-04-03 12:00:00"
        Me.XrLabel_create_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel_header_version
        '
        Me.XrLabel_header_version.Dpi = 100.0!
        Me.XrLabel_header_version.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel_header_version.LocationFloat = New DevExpress.Utils.PointFloat(575.4167!, 0.0!)
        Me.XrLabel_header_version.Name = "XrLabel_header_version"
        Me.XrLabel_header_version.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_header_version.SizeF = New System.Drawing.SizeF(231.5833!, 14.66667!)
        Me.XrLabel_header_version.StylePriority.UseFont = False
        Me.XrLabel_header_version.StylePriority.UseTextAlignment = False
        Me.XrLabel_header_version.Text = "Delföljekort Fensavo 16.1.26"
        Me.XrLabel_header_version.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel_header_text
        '
        Me.XrLabel_header_text.Dpi = 100.0!
        Me.XrLabel_header_text.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel_header_text.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 0.0!)
        Me.XrLabel_header_text.Name = "XrLabel_header_text"
        Me.XrLabel_header_text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel_header_text.SizeF = New System.Drawing.SizeF(146.875!, 34.45833!)
        Me.XrLabel_header_text.StylePriority.UseFont = False
        Me.XrLabel_header_text.StylePriority.UseTextAlignment = False
        Me.XrLabel_header_text.Text = "Delföljekort"
        Me.XrLabel_header_text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fensavo_green_card_report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The detail controls are stacked with no gaps: part number 0 to 44.875, XrTable1 to 94.875,
    ''' order-text subreport to 117.875, XrTable2 to 142.875, then the operation subreport to about
    ''' 164.83, all inside a band 175.25 high. Growing one control means moving every control below
    ''' it. SubBand1, SubBand2 and SubBand3 print after it in that order.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' At 59.458 high, the band just holds XrLine1, which starts at 34.458 and is 23 tall, so it
    ''' ends at 57.458. The title label is centred by position: 330 + 146.875 / 2 = 403.4, close to
    ''' half of 807.
    ''' </summary>
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel_header_text As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_header_machine_id As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_header_machine_label As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' It shares x 575.4167 and width 231.58 with the version label, so both right-aligned texts
    ''' end at the 807 edge. The version label ends at y 14.667, before this one starts at 16.667.
    ''' </summary>
    Friend WithEvents XrLabel_create_date As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_header_version As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Both rows use the same cell weights, and each label/value pair sums to 2 (for example 0.5709
    ''' + 1.4291). Each pair therefore gets 807 / 3 = 269, and the columns of the two rows line up.
    ''' A weight changed in one row must be matched in the other.
    ''' </summary>
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' As a worked example, this label column gets 269 × 0.5709 / 2 ≈ 76.79, the same as the
    ''' Artikelnr caption width, so the description value starts directly under the part number.
    ''' </summary>
    Friend WithEvents XrTableCell_detail_part_description_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_part_description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_planned_amount_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_planned_amount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_production_order_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_production_order As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_detail_revision_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_revision As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_counter_value_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_counter_value As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_green_card_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_green_card_no As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Starts at x 76.7917, the width of its caption label. The machine id is placed the same way
    ''' beside its caption, so changing one caption width breaks the left-column alignment.
    ''' </summary>
    Friend WithEvents XrLabel_part_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_detail_part_no_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' Cell weights in XrTable2 are relative shares of 807 and sum to about 12, so Op-nr gets 807 ×
    ''' 2.9208 / 11.9958 ≈ 196.5.
    ''' </summary>
    Friend WithEvents XrTableCell_detail_opnr_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_op_description_label As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Neither this nor XrSubreport_t_order_text gets a report source in InitializeComponent.
    ''' </summary>
    Friend WithEvents XrSubreport_op_section As DevExpress.XtraReports.UI.XRSubreport
    ''' <summary>
    ''' Weights sum to about 4.624. The last cell, XrTableCell1, has no text and leaves a blank
    ''' right-hand column of about 807 × 0.5838 / 4.624 ≈ 102. Like XrTable2, it draws only top and
    ''' bottom borders.
    ''' </summary>
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_detail_next_operation_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_p_group_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_operation_description_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SubBand1 As DevExpress.XtraReports.UI.SubBand
    Friend WithEvents XrTableCell_signature_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents SubBand2 As DevExpress.XtraReports.UI.SubBand
    ''' <summary>
    ''' The caption takes 0.8744 of 8.0700 total weight, about 87 of the 807 width, and the
    ''' warehouse value fills the rest.
    ''' </summary>
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell_header_warehouse_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_header_warehouse As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' It has no controls, so it only adds 14.58 of blank height after the warehouse row of each
    ''' detail record.
    ''' </summary>
    Friend WithEvents SubBand3 As DevExpress.XtraReports.UI.SubBand
    Friend WithEvents XrTableCell_detail_card_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell_detail_operation_card_no_label As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrSubreport_t_order_text As DevExpress.XtraReports.UI.XRSubreport
End Class
