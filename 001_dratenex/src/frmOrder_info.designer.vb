<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrder_info
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrder_info))
        Me.tblpDetail_parts = New System.Windows.Forms.TableLayoutPanel()
        Me.gpbOrder_info = New System.Windows.Forms.GroupBox()
        Me.lblRem_qty_value = New System.Windows.Forms.Label()
        Me.lblRem_qty = New System.Windows.Forms.Label()
        Me.lblRem_time_value = New System.Windows.Forms.Label()
        Me.lblEstimated_finished_time_value = New System.Windows.Forms.Label()
        Me.lblRem_hours = New System.Windows.Forms.Label()
        Me.lblEstimated_finished_time = New System.Windows.Forms.Label()
        Me.txtOrder_info_cavities = New System.Windows.Forms.Label()
        Me.lblOrder_info_cavities_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_start_date_head = New System.Windows.Forms.Label()
        Me.lblParts_detail_start_date = New System.Windows.Forms.Label()
        Me.lblOrder_info_op_no = New System.Windows.Forms.Label()
        Me.lblOrder_info_op_no_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_wo_no_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_work_order_no = New System.Windows.Forms.Label()
        Me.lblOrder_info_cavity_reduction = New System.Windows.Forms.Label()
        Me.lblOrder_info_part_no_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_part_no = New System.Windows.Forms.Label()
        Me.lblOrder_info_cavity_reduction_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_stop_date_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_part_description_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_part_description = New System.Windows.Forms.Label()
        Me.lblOrder_info_stop_date = New System.Windows.Forms.Label()
        Me.lblOrder_info_card_no_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_card_no = New System.Windows.Forms.Label()
        Me.lblOrder_info_machine_id_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_machine_id = New System.Windows.Forms.Label()
        Me.gpbOrder_info_TAK = New System.Windows.Forms.GroupBox()
        Me.lblOrder_info_quality = New System.Windows.Forms.Label()
        Me.lblOrder_info_quality_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_TAK = New System.Windows.Forms.Label()
        Me.lblOrder_info_TAK_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_speed = New System.Windows.Forms.Label()
        Me.lblOrder_info_speed_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_machine_eff = New System.Windows.Forms.Label()
        Me.lblOrder_info_machine_eff_head = New System.Windows.Forms.Label()
        Me.gpbOrder_info_scrap = New System.Windows.Forms.GroupBox()
        Me.lblOrder_info_erp_scrap_qty_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_erp_scrap_qty = New System.Windows.Forms.Label()
        Me.lblOrder_info_procent_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_scrap_procent = New System.Windows.Forms.Label()
        Me.lblOrder_info_scrap_qty_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_scrap_qty = New System.Windows.Forms.Label()
        Me.gpbOrder_info_tool = New System.Windows.Forms.GroupBox()
        Me.lblOrder_info_mother_form = New System.Windows.Forms.Label()
        Me.lblOrder_info_mother_form_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_tool_id = New System.Windows.Forms.Label()
        Me.lblOrder_info_tool_id_head = New System.Windows.Forms.Label()
        Me.gpbOrder_info_time = New System.Windows.Forms.GroupBox()
        Me.lblOrder_info_stoptime_during_wo_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_stoptime_during_wo_time_head = New System.Windows.Forms.Label()
        Me.txtOrder_info_stoptime_during_prod_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_stoptime_during_prod_time_head = New System.Windows.Forms.Label()
        Me.txtOrder_info_runtime_machine = New System.Windows.Forms.Label()
        Me.lblOrder_info_runtime_machine_head = New System.Windows.Forms.Label()
        Me.txtOrder_info_planned_cycle_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_planned_cycle_time_head = New System.Windows.Forms.Label()
        Me.txtOrder_info_real_cycle_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_real_cycle_time_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_real_unit_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_plan_unit_time_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_real_unit_time_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_plan_unit_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_plan_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_plan_time_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_tot_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_tot_time_head = New System.Windows.Forms.Label()
        Me.gpbOrder_info_quantity = New System.Windows.Forms.GroupBox()
        Me.txtOrder_info_machine_qty = New System.Windows.Forms.Label()
        Me.lblOrder_info_machine_qty_head = New System.Windows.Forms.Label()
        Me.txtOrder_info_machine_cycles = New System.Windows.Forms.Label()
        Me.lblOrder_info_machine_cycles_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_planned_qty_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_planned_qty = New System.Windows.Forms.Label()
        Me.lblOrder_info_good_qty_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_erp_qty = New System.Windows.Forms.Label()
        Me.lblOrder_info_good_qty = New System.Windows.Forms.Label()
        Me.lblOrder_info_erp_qty_head = New System.Windows.Forms.Label()
        Me.gpbOrder_info_setup = New System.Windows.Forms.GroupBox()
        Me.lblOrder_info_setup_emp_first_piece_wo_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_emp_first_piece_wo = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_note_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_note = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_type_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_type = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_order_ended_by_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_order_ended_by = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_first_piece_time_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_first_piece_time = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_order_started_by_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_order_started_by = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_planned_head = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_planned = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_real = New System.Windows.Forms.Label()
        Me.lblOrder_info_setup_real_head = New System.Windows.Forms.Label()
        Me.btnOrder_info_cancel = New System.Windows.Forms.Button()
        Me.tblpDetail_parts.SuspendLayout()
        Me.gpbOrder_info.SuspendLayout()
        Me.gpbOrder_info_TAK.SuspendLayout()
        Me.gpbOrder_info_scrap.SuspendLayout()
        Me.gpbOrder_info_tool.SuspendLayout()
        Me.gpbOrder_info_time.SuspendLayout()
        Me.gpbOrder_info_quantity.SuspendLayout()
        Me.gpbOrder_info_setup.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpDetail_parts
        '
        Me.tblpDetail_parts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpDetail_parts.ColumnCount = 2
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info, 0, 0)
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info_TAK, 0, 6)
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info_scrap, 1, 4)
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info_tool, 0, 4)
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info_time, 1, 2)
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info_quantity, 1, 0)
        Me.tblpDetail_parts.Controls.Add(Me.gpbOrder_info_setup, 1, 6)
        Me.tblpDetail_parts.Location = New System.Drawing.Point(2, 3)
        Me.tblpDetail_parts.Name = "tblpDetail_parts"
        Me.tblpDetail_parts.RowCount = 10
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.462687!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.43781!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.93035!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.970149!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.643449!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.794362!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.643449!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.618574!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.06397!))
        Me.tblpDetail_parts.Size = New System.Drawing.Size(1000, 680)
        Me.tblpDetail_parts.TabIndex = 140
        '
        'gpbOrder_info
        '
        Me.gpbOrder_info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info.Controls.Add(Me.lblRem_qty_value)
        Me.gpbOrder_info.Controls.Add(Me.lblRem_qty)
        Me.gpbOrder_info.Controls.Add(Me.lblRem_time_value)
        Me.gpbOrder_info.Controls.Add(Me.lblEstimated_finished_time_value)
        Me.gpbOrder_info.Controls.Add(Me.lblRem_hours)
        Me.gpbOrder_info.Controls.Add(Me.lblEstimated_finished_time)
        Me.gpbOrder_info.Controls.Add(Me.txtOrder_info_cavities)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_cavities_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_start_date_head)
        Me.gpbOrder_info.Controls.Add(Me.lblParts_detail_start_date)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_op_no)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_op_no_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_wo_no_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_work_order_no)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_cavity_reduction)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_part_no_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_part_no)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_cavity_reduction_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_stop_date_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_part_description_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_part_description)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_stop_date)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_card_no_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_card_no)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_machine_id_head)
        Me.gpbOrder_info.Controls.Add(Me.lblOrder_info_machine_id)
        Me.gpbOrder_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info.Location = New System.Drawing.Point(3, 3)
        Me.gpbOrder_info.Name = "gpbOrder_info"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info, 4)
        Me.gpbOrder_info.Size = New System.Drawing.Size(494, 291)
        Me.gpbOrder_info.TabIndex = 131
        Me.gpbOrder_info.TabStop = False
        Me.gpbOrder_info.Text = "Order info"
        '
        'lblRem_qty_value
        '
        Me.lblRem_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRem_qty_value.Location = New System.Drawing.Point(339, 261)
        Me.lblRem_qty_value.Name = "lblRem_qty_value"
        Me.lblRem_qty_value.Size = New System.Drawing.Size(105, 20)
        Me.lblRem_qty_value.TabIndex = 47
        Me.lblRem_qty_value.Text = "--"
        '
        'lblRem_qty
        '
        Me.lblRem_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRem_qty.Location = New System.Drawing.Point(339, 241)
        Me.lblRem_qty.Name = "lblRem_qty"
        Me.lblRem_qty.Size = New System.Drawing.Size(120, 20)
        Me.lblRem_qty.TabIndex = 46
        Me.lblRem_qty.Text = "Remaining qty"
        '
        'lblRem_time_value
        '
        Me.lblRem_time_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRem_time_value.Location = New System.Drawing.Point(213, 262)
        Me.lblRem_time_value.Name = "lblRem_time_value"
        Me.lblRem_time_value.Size = New System.Drawing.Size(105, 20)
        Me.lblRem_time_value.TabIndex = 45
        Me.lblRem_time_value.Text = "--"
        '
        'lblEstimated_finished_time_value
        '
        Me.lblEstimated_finished_time_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstimated_finished_time_value.Location = New System.Drawing.Point(5, 262)
        Me.lblEstimated_finished_time_value.Name = "lblEstimated_finished_time_value"
        Me.lblEstimated_finished_time_value.Size = New System.Drawing.Size(185, 20)
        Me.lblEstimated_finished_time_value.TabIndex = 44
        Me.lblEstimated_finished_time_value.Text = "--"
        '
        'lblRem_hours
        '
        Me.lblRem_hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRem_hours.Location = New System.Drawing.Point(213, 242)
        Me.lblRem_hours.Name = "lblRem_hours"
        Me.lblRem_hours.Size = New System.Drawing.Size(120, 20)
        Me.lblRem_hours.TabIndex = 43
        Me.lblRem_hours.Text = "Remaining time"
        '
        'lblEstimated_finished_time
        '
        Me.lblEstimated_finished_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstimated_finished_time.Location = New System.Drawing.Point(5, 242)
        Me.lblEstimated_finished_time.Name = "lblEstimated_finished_time"
        Me.lblEstimated_finished_time.Size = New System.Drawing.Size(185, 20)
        Me.lblEstimated_finished_time.TabIndex = 42
        Me.lblEstimated_finished_time.Text = "Estimated finished time"
        '
        'txtOrder_info_cavities
        '
        Me.txtOrder_info_cavities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_cavities.Location = New System.Drawing.Point(128, 132)
        Me.txtOrder_info_cavities.Name = "txtOrder_info_cavities"
        Me.txtOrder_info_cavities.Size = New System.Drawing.Size(125, 17)
        Me.txtOrder_info_cavities.TabIndex = 41
        Me.txtOrder_info_cavities.Text = "--"
        '
        'lblOrder_info_cavities_head
        '
        Me.lblOrder_info_cavities_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_cavities_head.Location = New System.Drawing.Point(128, 109)
        Me.lblOrder_info_cavities_head.Name = "lblOrder_info_cavities_head"
        Me.lblOrder_info_cavities_head.Size = New System.Drawing.Size(149, 20)
        Me.lblOrder_info_cavities_head.TabIndex = 40
        Me.lblOrder_info_cavities_head.Text = "Cavities"
        '
        'lblOrder_info_start_date_head
        '
        Me.lblOrder_info_start_date_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_start_date_head.Location = New System.Drawing.Point(5, 189)
        Me.lblOrder_info_start_date_head.Name = "lblOrder_info_start_date_head"
        Me.lblOrder_info_start_date_head.Size = New System.Drawing.Size(98, 20)
        Me.lblOrder_info_start_date_head.TabIndex = 20
        Me.lblOrder_info_start_date_head.Text = "Startdate"
        '
        'lblParts_detail_start_date
        '
        Me.lblParts_detail_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_start_date.Location = New System.Drawing.Point(5, 209)
        Me.lblParts_detail_start_date.Name = "lblParts_detail_start_date"
        Me.lblParts_detail_start_date.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_start_date.TabIndex = 21
        Me.lblParts_detail_start_date.Text = "--"
        '
        'lblOrder_info_op_no
        '
        Me.lblOrder_info_op_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_op_no.Location = New System.Drawing.Point(122, 39)
        Me.lblOrder_info_op_no.Name = "lblOrder_info_op_no"
        Me.lblOrder_info_op_no.Size = New System.Drawing.Size(55, 19)
        Me.lblOrder_info_op_no.TabIndex = 39
        Me.lblOrder_info_op_no.Text = "--"
        '
        'lblOrder_info_op_no_head
        '
        Me.lblOrder_info_op_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_op_no_head.Location = New System.Drawing.Point(122, 19)
        Me.lblOrder_info_op_no_head.Name = "lblOrder_info_op_no_head"
        Me.lblOrder_info_op_no_head.Size = New System.Drawing.Size(98, 20)
        Me.lblOrder_info_op_no_head.TabIndex = 38
        Me.lblOrder_info_op_no_head.Text = "Op number"
        '
        'lblOrder_info_wo_no_head
        '
        Me.lblOrder_info_wo_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_wo_no_head.Location = New System.Drawing.Point(6, 19)
        Me.lblOrder_info_wo_no_head.Name = "lblOrder_info_wo_no_head"
        Me.lblOrder_info_wo_no_head.Size = New System.Drawing.Size(155, 20)
        Me.lblOrder_info_wo_no_head.TabIndex = 5
        Me.lblOrder_info_wo_no_head.Text = "Work order no"
        '
        'lblOrder_info_work_order_no
        '
        Me.lblOrder_info_work_order_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_work_order_no.Location = New System.Drawing.Point(6, 40)
        Me.lblOrder_info_work_order_no.Name = "lblOrder_info_work_order_no"
        Me.lblOrder_info_work_order_no.Size = New System.Drawing.Size(83, 16)
        Me.lblOrder_info_work_order_no.TabIndex = 6
        Me.lblOrder_info_work_order_no.Text = "--"
        '
        'lblOrder_info_cavity_reduction
        '
        Me.lblOrder_info_cavity_reduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_cavity_reduction.Location = New System.Drawing.Point(128, 85)
        Me.lblOrder_info_cavity_reduction.Name = "lblOrder_info_cavity_reduction"
        Me.lblOrder_info_cavity_reduction.Size = New System.Drawing.Size(125, 17)
        Me.lblOrder_info_cavity_reduction.TabIndex = 37
        Me.lblOrder_info_cavity_reduction.Text = "--"
        '
        'lblOrder_info_part_no_head
        '
        Me.lblOrder_info_part_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_part_no_head.Location = New System.Drawing.Point(6, 109)
        Me.lblOrder_info_part_no_head.Name = "lblOrder_info_part_no_head"
        Me.lblOrder_info_part_no_head.Size = New System.Drawing.Size(102, 20)
        Me.lblOrder_info_part_no_head.TabIndex = 8
        Me.lblOrder_info_part_no_head.Text = "Part no"
        '
        'lblOrder_info_part_no
        '
        Me.lblOrder_info_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_part_no.Location = New System.Drawing.Point(6, 129)
        Me.lblOrder_info_part_no.Name = "lblOrder_info_part_no"
        Me.lblOrder_info_part_no.Size = New System.Drawing.Size(111, 20)
        Me.lblOrder_info_part_no.TabIndex = 9
        Me.lblOrder_info_part_no.Text = "--"
        '
        'lblOrder_info_cavity_reduction_head
        '
        Me.lblOrder_info_cavity_reduction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_cavity_reduction_head.Location = New System.Drawing.Point(128, 65)
        Me.lblOrder_info_cavity_reduction_head.Name = "lblOrder_info_cavity_reduction_head"
        Me.lblOrder_info_cavity_reduction_head.Size = New System.Drawing.Size(149, 20)
        Me.lblOrder_info_cavity_reduction_head.TabIndex = 36
        Me.lblOrder_info_cavity_reduction_head.Text = "Cavity reduction"
        '
        'lblOrder_info_stop_date_head
        '
        Me.lblOrder_info_stop_date_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_stop_date_head.Location = New System.Drawing.Point(213, 189)
        Me.lblOrder_info_stop_date_head.Name = "lblOrder_info_stop_date_head"
        Me.lblOrder_info_stop_date_head.Size = New System.Drawing.Size(149, 20)
        Me.lblOrder_info_stop_date_head.TabIndex = 22
        Me.lblOrder_info_stop_date_head.Text = "Stopdate"
        '
        'lblOrder_info_part_description_head
        '
        Me.lblOrder_info_part_description_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_part_description_head.Location = New System.Drawing.Point(5, 149)
        Me.lblOrder_info_part_description_head.Name = "lblOrder_info_part_description_head"
        Me.lblOrder_info_part_description_head.Size = New System.Drawing.Size(224, 20)
        Me.lblOrder_info_part_description_head.TabIndex = 10
        Me.lblOrder_info_part_description_head.Text = "Part description"
        '
        'lblOrder_info_part_description
        '
        Me.lblOrder_info_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_part_description.Location = New System.Drawing.Point(5, 170)
        Me.lblOrder_info_part_description.Name = "lblOrder_info_part_description"
        Me.lblOrder_info_part_description.Size = New System.Drawing.Size(370, 19)
        Me.lblOrder_info_part_description.TabIndex = 11
        Me.lblOrder_info_part_description.Text = "--"
        '
        'lblOrder_info_stop_date
        '
        Me.lblOrder_info_stop_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_stop_date.Location = New System.Drawing.Point(213, 209)
        Me.lblOrder_info_stop_date.Name = "lblOrder_info_stop_date"
        Me.lblOrder_info_stop_date.Size = New System.Drawing.Size(149, 24)
        Me.lblOrder_info_stop_date.TabIndex = 23
        Me.lblOrder_info_stop_date.Text = "--"
        '
        'lblOrder_info_card_no_head
        '
        Me.lblOrder_info_card_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_card_no_head.Location = New System.Drawing.Point(245, 19)
        Me.lblOrder_info_card_no_head.Name = "lblOrder_info_card_no_head"
        Me.lblOrder_info_card_no_head.Size = New System.Drawing.Size(106, 20)
        Me.lblOrder_info_card_no_head.TabIndex = 34
        Me.lblOrder_info_card_no_head.Text = "Card no"
        '
        'lblOrder_info_card_no
        '
        Me.lblOrder_info_card_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_card_no.Location = New System.Drawing.Point(245, 40)
        Me.lblOrder_info_card_no.Name = "lblOrder_info_card_no"
        Me.lblOrder_info_card_no.Size = New System.Drawing.Size(125, 20)
        Me.lblOrder_info_card_no.TabIndex = 35
        Me.lblOrder_info_card_no.Text = "--"
        '
        'lblOrder_info_machine_id_head
        '
        Me.lblOrder_info_machine_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_machine_id_head.Location = New System.Drawing.Point(6, 65)
        Me.lblOrder_info_machine_id_head.Name = "lblOrder_info_machine_id_head"
        Me.lblOrder_info_machine_id_head.Size = New System.Drawing.Size(99, 20)
        Me.lblOrder_info_machine_id_head.TabIndex = 25
        Me.lblOrder_info_machine_id_head.Text = "Machine"
        '
        'lblOrder_info_machine_id
        '
        Me.lblOrder_info_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_machine_id.Location = New System.Drawing.Point(6, 85)
        Me.lblOrder_info_machine_id.Name = "lblOrder_info_machine_id"
        Me.lblOrder_info_machine_id.Size = New System.Drawing.Size(111, 18)
        Me.lblOrder_info_machine_id.TabIndex = 26
        Me.lblOrder_info_machine_id.Text = "--"
        '
        'gpbOrder_info_TAK
        '
        Me.gpbOrder_info_TAK.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_quality)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_quality_head)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_TAK)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_TAK_head)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_speed)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_speed_head)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_machine_eff)
        Me.gpbOrder_info_TAK.Controls.Add(Me.lblOrder_info_machine_eff_head)
        Me.gpbOrder_info_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info_TAK.Location = New System.Drawing.Point(3, 371)
        Me.gpbOrder_info_TAK.Name = "gpbOrder_info_TAK"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info_TAK, 2)
        Me.gpbOrder_info_TAK.Size = New System.Drawing.Size(494, 78)
        Me.gpbOrder_info_TAK.TabIndex = 138
        Me.gpbOrder_info_TAK.TabStop = False
        Me.gpbOrder_info_TAK.Text = "TAK"
        '
        'lblOrder_info_quality
        '
        Me.lblOrder_info_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_quality.Location = New System.Drawing.Point(223, 40)
        Me.lblOrder_info_quality.Name = "lblOrder_info_quality"
        Me.lblOrder_info_quality.Size = New System.Drawing.Size(121, 20)
        Me.lblOrder_info_quality.TabIndex = 81
        Me.lblOrder_info_quality.Text = "--"
        '
        'lblOrder_info_quality_head
        '
        Me.lblOrder_info_quality_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_quality_head.Location = New System.Drawing.Point(223, 20)
        Me.lblOrder_info_quality_head.Name = "lblOrder_info_quality_head"
        Me.lblOrder_info_quality_head.Size = New System.Drawing.Size(110, 20)
        Me.lblOrder_info_quality_head.TabIndex = 80
        Me.lblOrder_info_quality_head.Text = "TA[K]"
        '
        'lblOrder_info_TAK
        '
        Me.lblOrder_info_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_TAK.Location = New System.Drawing.Point(350, 40)
        Me.lblOrder_info_TAK.Name = "lblOrder_info_TAK"
        Me.lblOrder_info_TAK.Size = New System.Drawing.Size(64, 20)
        Me.lblOrder_info_TAK.TabIndex = 79
        Me.lblOrder_info_TAK.Text = "--"
        '
        'lblOrder_info_TAK_head
        '
        Me.lblOrder_info_TAK_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_TAK_head.Location = New System.Drawing.Point(351, 20)
        Me.lblOrder_info_TAK_head.Name = "lblOrder_info_TAK_head"
        Me.lblOrder_info_TAK_head.Size = New System.Drawing.Size(63, 20)
        Me.lblOrder_info_TAK_head.TabIndex = 78
        Me.lblOrder_info_TAK_head.Text = "TAK"
        '
        'lblOrder_info_speed
        '
        Me.lblOrder_info_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_speed.Location = New System.Drawing.Point(100, 40)
        Me.lblOrder_info_speed.Name = "lblOrder_info_speed"
        Me.lblOrder_info_speed.Size = New System.Drawing.Size(117, 20)
        Me.lblOrder_info_speed.TabIndex = 75
        Me.lblOrder_info_speed.Text = "--"
        '
        'lblOrder_info_speed_head
        '
        Me.lblOrder_info_speed_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_speed_head.Location = New System.Drawing.Point(100, 20)
        Me.lblOrder_info_speed_head.Name = "lblOrder_info_speed_head"
        Me.lblOrder_info_speed_head.Size = New System.Drawing.Size(120, 20)
        Me.lblOrder_info_speed_head.TabIndex = 74
        Me.lblOrder_info_speed_head.Text = "T[A]K"
        '
        'lblOrder_info_machine_eff
        '
        Me.lblOrder_info_machine_eff.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_machine_eff.Location = New System.Drawing.Point(5, 40)
        Me.lblOrder_info_machine_eff.Name = "lblOrder_info_machine_eff"
        Me.lblOrder_info_machine_eff.Size = New System.Drawing.Size(89, 20)
        Me.lblOrder_info_machine_eff.TabIndex = 73
        Me.lblOrder_info_machine_eff.Text = "--"
        '
        'lblOrder_info_machine_eff_head
        '
        Me.lblOrder_info_machine_eff_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_machine_eff_head.Location = New System.Drawing.Point(6, 20)
        Me.lblOrder_info_machine_eff_head.Name = "lblOrder_info_machine_eff_head"
        Me.lblOrder_info_machine_eff_head.Size = New System.Drawing.Size(97, 20)
        Me.lblOrder_info_machine_eff_head.TabIndex = 72
        Me.lblOrder_info_machine_eff_head.Text = "[T]AK"
        '
        'gpbOrder_info_scrap
        '
        Me.gpbOrder_info_scrap.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info_scrap.Controls.Add(Me.lblOrder_info_erp_scrap_qty_head)
        Me.gpbOrder_info_scrap.Controls.Add(Me.lblOrder_info_erp_scrap_qty)
        Me.gpbOrder_info_scrap.Controls.Add(Me.lblOrder_info_procent_head)
        Me.gpbOrder_info_scrap.Controls.Add(Me.lblOrder_info_scrap_procent)
        Me.gpbOrder_info_scrap.Controls.Add(Me.lblOrder_info_scrap_qty_head)
        Me.gpbOrder_info_scrap.Controls.Add(Me.lblOrder_info_scrap_qty)
        Me.gpbOrder_info_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info_scrap.Location = New System.Drawing.Point(503, 300)
        Me.gpbOrder_info_scrap.Name = "gpbOrder_info_scrap"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info_scrap, 2)
        Me.gpbOrder_info_scrap.Size = New System.Drawing.Size(494, 65)
        Me.gpbOrder_info_scrap.TabIndex = 135
        Me.gpbOrder_info_scrap.TabStop = False
        Me.gpbOrder_info_scrap.Text = "Scrap"
        '
        'lblOrder_info_erp_scrap_qty_head
        '
        Me.lblOrder_info_erp_scrap_qty_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOrder_info_erp_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_erp_scrap_qty_head.Location = New System.Drawing.Point(210, 17)
        Me.lblOrder_info_erp_scrap_qty_head.Name = "lblOrder_info_erp_scrap_qty_head"
        Me.lblOrder_info_erp_scrap_qty_head.Size = New System.Drawing.Size(283, 20)
        Me.lblOrder_info_erp_scrap_qty_head.TabIndex = 35
        Me.lblOrder_info_erp_scrap_qty_head.Text = "Erp quantity"
        '
        'lblOrder_info_erp_scrap_qty
        '
        Me.lblOrder_info_erp_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_erp_scrap_qty.Location = New System.Drawing.Point(210, 35)
        Me.lblOrder_info_erp_scrap_qty.Name = "lblOrder_info_erp_scrap_qty"
        Me.lblOrder_info_erp_scrap_qty.Size = New System.Drawing.Size(107, 20)
        Me.lblOrder_info_erp_scrap_qty.TabIndex = 34
        Me.lblOrder_info_erp_scrap_qty.Text = "--"
        '
        'lblOrder_info_procent_head
        '
        Me.lblOrder_info_procent_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_procent_head.Location = New System.Drawing.Point(116, 17)
        Me.lblOrder_info_procent_head.Name = "lblOrder_info_procent_head"
        Me.lblOrder_info_procent_head.Size = New System.Drawing.Size(74, 20)
        Me.lblOrder_info_procent_head.TabIndex = 33
        Me.lblOrder_info_procent_head.Text = "%"
        '
        'lblOrder_info_scrap_procent
        '
        Me.lblOrder_info_scrap_procent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_scrap_procent.Location = New System.Drawing.Point(116, 35)
        Me.lblOrder_info_scrap_procent.Name = "lblOrder_info_scrap_procent"
        Me.lblOrder_info_scrap_procent.Size = New System.Drawing.Size(74, 20)
        Me.lblOrder_info_scrap_procent.TabIndex = 32
        Me.lblOrder_info_scrap_procent.Text = "--"
        '
        'lblOrder_info_scrap_qty_head
        '
        Me.lblOrder_info_scrap_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_scrap_qty_head.Location = New System.Drawing.Point(6, 17)
        Me.lblOrder_info_scrap_qty_head.Name = "lblOrder_info_scrap_qty_head"
        Me.lblOrder_info_scrap_qty_head.Size = New System.Drawing.Size(140, 20)
        Me.lblOrder_info_scrap_qty_head.TabIndex = 31
        Me.lblOrder_info_scrap_qty_head.Text = "Quantity"
        '
        'lblOrder_info_scrap_qty
        '
        Me.lblOrder_info_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_scrap_qty.Location = New System.Drawing.Point(6, 35)
        Me.lblOrder_info_scrap_qty.Name = "lblOrder_info_scrap_qty"
        Me.lblOrder_info_scrap_qty.Size = New System.Drawing.Size(99, 20)
        Me.lblOrder_info_scrap_qty.TabIndex = 23
        Me.lblOrder_info_scrap_qty.Text = "--"
        '
        'gpbOrder_info_tool
        '
        Me.gpbOrder_info_tool.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info_tool.Controls.Add(Me.lblOrder_info_mother_form)
        Me.gpbOrder_info_tool.Controls.Add(Me.lblOrder_info_mother_form_head)
        Me.gpbOrder_info_tool.Controls.Add(Me.lblOrder_info_tool_id)
        Me.gpbOrder_info_tool.Controls.Add(Me.lblOrder_info_tool_id_head)
        Me.gpbOrder_info_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info_tool.Location = New System.Drawing.Point(3, 300)
        Me.gpbOrder_info_tool.Name = "gpbOrder_info_tool"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info_tool, 2)
        Me.gpbOrder_info_tool.Size = New System.Drawing.Size(494, 65)
        Me.gpbOrder_info_tool.TabIndex = 137
        Me.gpbOrder_info_tool.TabStop = False
        Me.gpbOrder_info_tool.Text = "Tool"
        '
        'lblOrder_info_mother_form
        '
        Me.lblOrder_info_mother_form.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_mother_form.Location = New System.Drawing.Point(199, 39)
        Me.lblOrder_info_mother_form.Name = "lblOrder_info_mother_form"
        Me.lblOrder_info_mother_form.Size = New System.Drawing.Size(170, 20)
        Me.lblOrder_info_mother_form.TabIndex = 75
        Me.lblOrder_info_mother_form.Text = "--"
        '
        'lblOrder_info_mother_form_head
        '
        Me.lblOrder_info_mother_form_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_mother_form_head.Location = New System.Drawing.Point(199, 17)
        Me.lblOrder_info_mother_form_head.Name = "lblOrder_info_mother_form_head"
        Me.lblOrder_info_mother_form_head.Size = New System.Drawing.Size(171, 20)
        Me.lblOrder_info_mother_form_head.TabIndex = 74
        Me.lblOrder_info_mother_form_head.Text = "Moderform"
        '
        'lblOrder_info_tool_id
        '
        Me.lblOrder_info_tool_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_tool_id.Location = New System.Drawing.Point(5, 38)
        Me.lblOrder_info_tool_id.Name = "lblOrder_info_tool_id"
        Me.lblOrder_info_tool_id.Size = New System.Drawing.Size(172, 20)
        Me.lblOrder_info_tool_id.TabIndex = 73
        Me.lblOrder_info_tool_id.Text = "--"
        '
        'lblOrder_info_tool_id_head
        '
        Me.lblOrder_info_tool_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_tool_id_head.Location = New System.Drawing.Point(6, 17)
        Me.lblOrder_info_tool_id_head.Name = "lblOrder_info_tool_id_head"
        Me.lblOrder_info_tool_id_head.Size = New System.Drawing.Size(150, 20)
        Me.lblOrder_info_tool_id_head.TabIndex = 72
        Me.lblOrder_info_tool_id_head.Text = "Verktyg"
        '
        'gpbOrder_info_time
        '
        Me.gpbOrder_info_time.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_stoptime_during_wo_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_stoptime_during_wo_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.txtOrder_info_stoptime_during_prod_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_stoptime_during_prod_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.txtOrder_info_runtime_machine)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_runtime_machine_head)
        Me.gpbOrder_info_time.Controls.Add(Me.txtOrder_info_planned_cycle_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_planned_cycle_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.txtOrder_info_real_cycle_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_real_cycle_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_real_unit_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_plan_unit_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_real_unit_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_plan_unit_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_plan_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_plan_time_head)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_tot_time)
        Me.gpbOrder_info_time.Controls.Add(Me.lblOrder_info_tot_time_head)
        Me.gpbOrder_info_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info_time.Location = New System.Drawing.Point(503, 121)
        Me.gpbOrder_info_time.Name = "gpbOrder_info_time"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info_time, 2)
        Me.gpbOrder_info_time.Size = New System.Drawing.Size(494, 173)
        Me.gpbOrder_info_time.TabIndex = 133
        Me.gpbOrder_info_time.TabStop = False
        Me.gpbOrder_info_time.Text = "Time"
        '
        'lblOrder_info_stoptime_during_wo_time
        '
        Me.lblOrder_info_stoptime_during_wo_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_stoptime_during_wo_time.Location = New System.Drawing.Point(195, 143)
        Me.lblOrder_info_stoptime_during_wo_time.Name = "lblOrder_info_stoptime_during_wo_time"
        Me.lblOrder_info_stoptime_during_wo_time.Size = New System.Drawing.Size(71, 20)
        Me.lblOrder_info_stoptime_during_wo_time.TabIndex = 89
        Me.lblOrder_info_stoptime_during_wo_time.Text = "--"
        '
        'lblOrder_info_stoptime_during_wo_time_head
        '
        Me.lblOrder_info_stoptime_during_wo_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_stoptime_during_wo_time_head.Location = New System.Drawing.Point(8, 143)
        Me.lblOrder_info_stoptime_during_wo_time_head.Name = "lblOrder_info_stoptime_during_wo_time_head"
        Me.lblOrder_info_stoptime_during_wo_time_head.Size = New System.Drawing.Size(177, 20)
        Me.lblOrder_info_stoptime_during_wo_time_head.TabIndex = 88
        Me.lblOrder_info_stoptime_during_wo_time_head.Text = "Stoptime during WO. time"
        '
        'txtOrder_info_stoptime_during_prod_time
        '
        Me.txtOrder_info_stoptime_during_prod_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_stoptime_during_prod_time.Location = New System.Drawing.Point(195, 123)
        Me.txtOrder_info_stoptime_during_prod_time.Name = "txtOrder_info_stoptime_during_prod_time"
        Me.txtOrder_info_stoptime_during_prod_time.Size = New System.Drawing.Size(71, 20)
        Me.txtOrder_info_stoptime_during_prod_time.TabIndex = 87
        Me.txtOrder_info_stoptime_during_prod_time.Text = "--"
        '
        'lblOrder_info_stoptime_during_prod_time_head
        '
        Me.lblOrder_info_stoptime_during_prod_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_stoptime_during_prod_time_head.Location = New System.Drawing.Point(7, 124)
        Me.lblOrder_info_stoptime_during_prod_time_head.Name = "lblOrder_info_stoptime_during_prod_time_head"
        Me.lblOrder_info_stoptime_during_prod_time_head.Size = New System.Drawing.Size(177, 20)
        Me.lblOrder_info_stoptime_during_prod_time_head.TabIndex = 86
        Me.lblOrder_info_stoptime_during_prod_time_head.Text = "Stoptime during prod. time"
        '
        'txtOrder_info_runtime_machine
        '
        Me.txtOrder_info_runtime_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_runtime_machine.Location = New System.Drawing.Point(195, 103)
        Me.txtOrder_info_runtime_machine.Name = "txtOrder_info_runtime_machine"
        Me.txtOrder_info_runtime_machine.Size = New System.Drawing.Size(71, 20)
        Me.txtOrder_info_runtime_machine.TabIndex = 85
        Me.txtOrder_info_runtime_machine.Text = "--"
        '
        'lblOrder_info_runtime_machine_head
        '
        Me.lblOrder_info_runtime_machine_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_runtime_machine_head.Location = New System.Drawing.Point(7, 104)
        Me.lblOrder_info_runtime_machine_head.Name = "lblOrder_info_runtime_machine_head"
        Me.lblOrder_info_runtime_machine_head.Size = New System.Drawing.Size(121, 20)
        Me.lblOrder_info_runtime_machine_head.TabIndex = 84
        Me.lblOrder_info_runtime_machine_head.Text = "Runtime machine"
        '
        'txtOrder_info_planned_cycle_time
        '
        Me.txtOrder_info_planned_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_planned_cycle_time.Location = New System.Drawing.Point(283, 37)
        Me.txtOrder_info_planned_cycle_time.Name = "txtOrder_info_planned_cycle_time"
        Me.txtOrder_info_planned_cycle_time.Size = New System.Drawing.Size(109, 20)
        Me.txtOrder_info_planned_cycle_time.TabIndex = 83
        Me.txtOrder_info_planned_cycle_time.Text = "--"
        '
        'lblOrder_info_planned_cycle_time_head
        '
        Me.lblOrder_info_planned_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_planned_cycle_time_head.Location = New System.Drawing.Point(283, 17)
        Me.lblOrder_info_planned_cycle_time_head.Name = "lblOrder_info_planned_cycle_time_head"
        Me.lblOrder_info_planned_cycle_time_head.Size = New System.Drawing.Size(126, 20)
        Me.lblOrder_info_planned_cycle_time_head.TabIndex = 82
        Me.lblOrder_info_planned_cycle_time_head.Text = "Planned cycle time"
        '
        'txtOrder_info_real_cycle_time
        '
        Me.txtOrder_info_real_cycle_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_real_cycle_time.Location = New System.Drawing.Point(283, 75)
        Me.txtOrder_info_real_cycle_time.Name = "txtOrder_info_real_cycle_time"
        Me.txtOrder_info_real_cycle_time.Size = New System.Drawing.Size(77, 20)
        Me.txtOrder_info_real_cycle_time.TabIndex = 81
        Me.txtOrder_info_real_cycle_time.Text = "--"
        '
        'lblOrder_info_real_cycle_time_head
        '
        Me.lblOrder_info_real_cycle_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_real_cycle_time_head.Location = New System.Drawing.Point(283, 57)
        Me.lblOrder_info_real_cycle_time_head.Name = "lblOrder_info_real_cycle_time_head"
        Me.lblOrder_info_real_cycle_time_head.Size = New System.Drawing.Size(109, 20)
        Me.lblOrder_info_real_cycle_time_head.TabIndex = 80
        Me.lblOrder_info_real_cycle_time_head.Text = "Real cycle time"
        '
        'lblOrder_info_real_unit_time
        '
        Me.lblOrder_info_real_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_real_unit_time.Location = New System.Drawing.Point(154, 75)
        Me.lblOrder_info_real_unit_time.Name = "lblOrder_info_real_unit_time"
        Me.lblOrder_info_real_unit_time.Size = New System.Drawing.Size(71, 20)
        Me.lblOrder_info_real_unit_time.TabIndex = 21
        Me.lblOrder_info_real_unit_time.Text = "--"
        '
        'lblOrder_info_plan_unit_time_head
        '
        Me.lblOrder_info_plan_unit_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_plan_unit_time_head.Location = New System.Drawing.Point(154, 19)
        Me.lblOrder_info_plan_unit_time_head.Name = "lblOrder_info_plan_unit_time_head"
        Me.lblOrder_info_plan_unit_time_head.Size = New System.Drawing.Size(123, 18)
        Me.lblOrder_info_plan_unit_time_head.TabIndex = 31
        Me.lblOrder_info_plan_unit_time_head.Text = "Planned unit time"
        '
        'lblOrder_info_real_unit_time_head
        '
        Me.lblOrder_info_real_unit_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_real_unit_time_head.Location = New System.Drawing.Point(154, 57)
        Me.lblOrder_info_real_unit_time_head.Name = "lblOrder_info_real_unit_time_head"
        Me.lblOrder_info_real_unit_time_head.Size = New System.Drawing.Size(131, 20)
        Me.lblOrder_info_real_unit_time_head.TabIndex = 20
        Me.lblOrder_info_real_unit_time_head.Text = "Real unit time"
        '
        'lblOrder_info_plan_unit_time
        '
        Me.lblOrder_info_plan_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_plan_unit_time.Location = New System.Drawing.Point(154, 37)
        Me.lblOrder_info_plan_unit_time.Name = "lblOrder_info_plan_unit_time"
        Me.lblOrder_info_plan_unit_time.Size = New System.Drawing.Size(82, 20)
        Me.lblOrder_info_plan_unit_time.TabIndex = 23
        Me.lblOrder_info_plan_unit_time.Text = "--"
        '
        'lblOrder_info_plan_time
        '
        Me.lblOrder_info_plan_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_plan_time.Location = New System.Drawing.Point(7, 39)
        Me.lblOrder_info_plan_time.Name = "lblOrder_info_plan_time"
        Me.lblOrder_info_plan_time.Size = New System.Drawing.Size(83, 20)
        Me.lblOrder_info_plan_time.TabIndex = 79
        Me.lblOrder_info_plan_time.Text = "--"
        '
        'lblOrder_info_plan_time_head
        '
        Me.lblOrder_info_plan_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_plan_time_head.Location = New System.Drawing.Point(5, 19)
        Me.lblOrder_info_plan_time_head.Name = "lblOrder_info_plan_time_head"
        Me.lblOrder_info_plan_time_head.Size = New System.Drawing.Size(145, 20)
        Me.lblOrder_info_plan_time_head.TabIndex = 78
        Me.lblOrder_info_plan_time_head.Text = "Plan time"
        '
        'lblOrder_info_tot_time
        '
        Me.lblOrder_info_tot_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_tot_time.Location = New System.Drawing.Point(6, 77)
        Me.lblOrder_info_tot_time.Name = "lblOrder_info_tot_time"
        Me.lblOrder_info_tot_time.Size = New System.Drawing.Size(83, 20)
        Me.lblOrder_info_tot_time.TabIndex = 73
        Me.lblOrder_info_tot_time.Text = "--"
        '
        'lblOrder_info_tot_time_head
        '
        Me.lblOrder_info_tot_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_tot_time_head.Location = New System.Drawing.Point(5, 57)
        Me.lblOrder_info_tot_time_head.Name = "lblOrder_info_tot_time_head"
        Me.lblOrder_info_tot_time_head.Size = New System.Drawing.Size(156, 20)
        Me.lblOrder_info_tot_time_head.TabIndex = 72
        Me.lblOrder_info_tot_time_head.Text = "Total time"
        '
        'gpbOrder_info_quantity
        '
        Me.gpbOrder_info_quantity.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info_quantity.Controls.Add(Me.txtOrder_info_machine_qty)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_machine_qty_head)
        Me.gpbOrder_info_quantity.Controls.Add(Me.txtOrder_info_machine_cycles)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_machine_cycles_head)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_planned_qty_head)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_planned_qty)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_good_qty_head)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_erp_qty)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_good_qty)
        Me.gpbOrder_info_quantity.Controls.Add(Me.lblOrder_info_erp_qty_head)
        Me.gpbOrder_info_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info_quantity.Location = New System.Drawing.Point(503, 3)
        Me.gpbOrder_info_quantity.Name = "gpbOrder_info_quantity"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info_quantity, 2)
        Me.gpbOrder_info_quantity.Size = New System.Drawing.Size(494, 112)
        Me.gpbOrder_info_quantity.TabIndex = 132
        Me.gpbOrder_info_quantity.TabStop = False
        Me.gpbOrder_info_quantity.Text = "Quantity"
        '
        'txtOrder_info_machine_qty
        '
        Me.txtOrder_info_machine_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_machine_qty.Location = New System.Drawing.Point(136, 76)
        Me.txtOrder_info_machine_qty.Name = "txtOrder_info_machine_qty"
        Me.txtOrder_info_machine_qty.Size = New System.Drawing.Size(163, 20)
        Me.txtOrder_info_machine_qty.TabIndex = 42
        Me.txtOrder_info_machine_qty.Text = "--"
        '
        'lblOrder_info_machine_qty_head
        '
        Me.lblOrder_info_machine_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_machine_qty_head.Location = New System.Drawing.Point(134, 56)
        Me.lblOrder_info_machine_qty_head.Name = "lblOrder_info_machine_qty_head"
        Me.lblOrder_info_machine_qty_head.Size = New System.Drawing.Size(163, 20)
        Me.lblOrder_info_machine_qty_head.TabIndex = 41
        Me.lblOrder_info_machine_qty_head.Text = "Machine produced qty"
        '
        'txtOrder_info_machine_cycles
        '
        Me.txtOrder_info_machine_cycles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrder_info_machine_cycles.Location = New System.Drawing.Point(5, 76)
        Me.txtOrder_info_machine_cycles.Name = "txtOrder_info_machine_cycles"
        Me.txtOrder_info_machine_cycles.Size = New System.Drawing.Size(163, 20)
        Me.txtOrder_info_machine_cycles.TabIndex = 40
        Me.txtOrder_info_machine_cycles.Text = "--"
        '
        'lblOrder_info_machine_cycles_head
        '
        Me.lblOrder_info_machine_cycles_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_machine_cycles_head.Location = New System.Drawing.Point(6, 56)
        Me.lblOrder_info_machine_cycles_head.Name = "lblOrder_info_machine_cycles_head"
        Me.lblOrder_info_machine_cycles_head.Size = New System.Drawing.Size(163, 20)
        Me.lblOrder_info_machine_cycles_head.TabIndex = 39
        Me.lblOrder_info_machine_cycles_head.Text = "Machine cycles"
        '
        'lblOrder_info_planned_qty_head
        '
        Me.lblOrder_info_planned_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_planned_qty_head.Location = New System.Drawing.Point(5, 19)
        Me.lblOrder_info_planned_qty_head.Name = "lblOrder_info_planned_qty_head"
        Me.lblOrder_info_planned_qty_head.Size = New System.Drawing.Size(123, 20)
        Me.lblOrder_info_planned_qty_head.TabIndex = 12
        Me.lblOrder_info_planned_qty_head.Text = "Planned quantity"
        '
        'lblOrder_info_planned_qty
        '
        Me.lblOrder_info_planned_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_planned_qty.Location = New System.Drawing.Point(5, 36)
        Me.lblOrder_info_planned_qty.Name = "lblOrder_info_planned_qty"
        Me.lblOrder_info_planned_qty.Size = New System.Drawing.Size(125, 20)
        Me.lblOrder_info_planned_qty.TabIndex = 13
        Me.lblOrder_info_planned_qty.Text = "--"
        '
        'lblOrder_info_good_qty_head
        '
        Me.lblOrder_info_good_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_good_qty_head.Location = New System.Drawing.Point(134, 19)
        Me.lblOrder_info_good_qty_head.Name = "lblOrder_info_good_qty_head"
        Me.lblOrder_info_good_qty_head.Size = New System.Drawing.Size(103, 20)
        Me.lblOrder_info_good_qty_head.TabIndex = 14
        Me.lblOrder_info_good_qty_head.Text = "Good quantity"
        '
        'lblOrder_info_erp_qty
        '
        Me.lblOrder_info_erp_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_erp_qty.Location = New System.Drawing.Point(243, 36)
        Me.lblOrder_info_erp_qty.Name = "lblOrder_info_erp_qty"
        Me.lblOrder_info_erp_qty.Size = New System.Drawing.Size(110, 20)
        Me.lblOrder_info_erp_qty.TabIndex = 38
        Me.lblOrder_info_erp_qty.Text = "--"
        '
        'lblOrder_info_good_qty
        '
        Me.lblOrder_info_good_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_good_qty.Location = New System.Drawing.Point(136, 36)
        Me.lblOrder_info_good_qty.Name = "lblOrder_info_good_qty"
        Me.lblOrder_info_good_qty.Size = New System.Drawing.Size(92, 20)
        Me.lblOrder_info_good_qty.TabIndex = 15
        Me.lblOrder_info_good_qty.Text = "--"
        '
        'lblOrder_info_erp_qty_head
        '
        Me.lblOrder_info_erp_qty_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_erp_qty_head.Location = New System.Drawing.Point(243, 19)
        Me.lblOrder_info_erp_qty_head.Name = "lblOrder_info_erp_qty_head"
        Me.lblOrder_info_erp_qty_head.Size = New System.Drawing.Size(88, 20)
        Me.lblOrder_info_erp_qty_head.TabIndex = 37
        Me.lblOrder_info_erp_qty_head.Text = "Erp quantity"
        '
        'gpbOrder_info_setup
        '
        Me.gpbOrder_info_setup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_emp_first_piece_wo_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_emp_first_piece_wo)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_note_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_note)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_type_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_type)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_order_ended_by_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_order_ended_by)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_first_piece_time_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_first_piece_time)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_order_started_by_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_order_started_by)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_planned_head)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_planned)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_real)
        Me.gpbOrder_info_setup.Controls.Add(Me.lblOrder_info_setup_real_head)
        Me.gpbOrder_info_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbOrder_info_setup.Location = New System.Drawing.Point(503, 371)
        Me.gpbOrder_info_setup.Name = "gpbOrder_info_setup"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbOrder_info_setup, 4)
        Me.gpbOrder_info_setup.Size = New System.Drawing.Size(494, 306)
        Me.gpbOrder_info_setup.TabIndex = 136
        Me.gpbOrder_info_setup.TabStop = False
        Me.gpbOrder_info_setup.Text = "Setup"
        '
        'lblOrder_info_setup_emp_first_piece_wo_head
        '
        Me.lblOrder_info_setup_emp_first_piece_wo_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_emp_first_piece_wo_head.Location = New System.Drawing.Point(202, 97)
        Me.lblOrder_info_setup_emp_first_piece_wo_head.Name = "lblOrder_info_setup_emp_first_piece_wo_head"
        Me.lblOrder_info_setup_emp_first_piece_wo_head.Size = New System.Drawing.Size(196, 20)
        Me.lblOrder_info_setup_emp_first_piece_wo_head.TabIndex = 42
        Me.lblOrder_info_setup_emp_first_piece_wo_head.Text = "Order ended by"
        '
        'lblOrder_info_setup_emp_first_piece_wo
        '
        Me.lblOrder_info_setup_emp_first_piece_wo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_emp_first_piece_wo.Location = New System.Drawing.Point(202, 115)
        Me.lblOrder_info_setup_emp_first_piece_wo.Name = "lblOrder_info_setup_emp_first_piece_wo"
        Me.lblOrder_info_setup_emp_first_piece_wo.Size = New System.Drawing.Size(142, 19)
        Me.lblOrder_info_setup_emp_first_piece_wo.TabIndex = 43
        Me.lblOrder_info_setup_emp_first_piece_wo.Text = "--"
        '
        'lblOrder_info_setup_note_head
        '
        Me.lblOrder_info_setup_note_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_note_head.Location = New System.Drawing.Point(7, 171)
        Me.lblOrder_info_setup_note_head.Name = "lblOrder_info_setup_note_head"
        Me.lblOrder_info_setup_note_head.Size = New System.Drawing.Size(200, 20)
        Me.lblOrder_info_setup_note_head.TabIndex = 40
        Me.lblOrder_info_setup_note_head.Text = "Setup note"
        '
        'lblOrder_info_setup_note
        '
        Me.lblOrder_info_setup_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_note.Location = New System.Drawing.Point(7, 189)
        Me.lblOrder_info_setup_note.Name = "lblOrder_info_setup_note"
        Me.lblOrder_info_setup_note.Size = New System.Drawing.Size(369, 47)
        Me.lblOrder_info_setup_note.TabIndex = 41
        Me.lblOrder_info_setup_note.Text = "--"
        '
        'lblOrder_info_setup_type_head
        '
        Me.lblOrder_info_setup_type_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_type_head.Location = New System.Drawing.Point(7, 134)
        Me.lblOrder_info_setup_type_head.Name = "lblOrder_info_setup_type_head"
        Me.lblOrder_info_setup_type_head.Size = New System.Drawing.Size(98, 20)
        Me.lblOrder_info_setup_type_head.TabIndex = 38
        Me.lblOrder_info_setup_type_head.Text = "Setup type"
        '
        'lblOrder_info_setup_type
        '
        Me.lblOrder_info_setup_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_type.Location = New System.Drawing.Point(7, 152)
        Me.lblOrder_info_setup_type.Name = "lblOrder_info_setup_type"
        Me.lblOrder_info_setup_type.Size = New System.Drawing.Size(142, 19)
        Me.lblOrder_info_setup_type.TabIndex = 39
        Me.lblOrder_info_setup_type.Text = "--"
        '
        'lblOrder_info_setup_order_ended_by_head
        '
        Me.lblOrder_info_setup_order_ended_by_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_order_ended_by_head.Location = New System.Drawing.Point(8, 97)
        Me.lblOrder_info_setup_order_ended_by_head.Name = "lblOrder_info_setup_order_ended_by_head"
        Me.lblOrder_info_setup_order_ended_by_head.Size = New System.Drawing.Size(98, 20)
        Me.lblOrder_info_setup_order_ended_by_head.TabIndex = 36
        Me.lblOrder_info_setup_order_ended_by_head.Text = "Order ended by"
        '
        'lblOrder_info_setup_order_ended_by
        '
        Me.lblOrder_info_setup_order_ended_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_order_ended_by.Location = New System.Drawing.Point(8, 115)
        Me.lblOrder_info_setup_order_ended_by.Name = "lblOrder_info_setup_order_ended_by"
        Me.lblOrder_info_setup_order_ended_by.Size = New System.Drawing.Size(142, 19)
        Me.lblOrder_info_setup_order_ended_by.TabIndex = 37
        Me.lblOrder_info_setup_order_ended_by.Text = "--"
        '
        'lblOrder_info_setup_first_piece_time_head
        '
        Me.lblOrder_info_setup_first_piece_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_first_piece_time_head.Location = New System.Drawing.Point(201, 60)
        Me.lblOrder_info_setup_first_piece_time_head.Name = "lblOrder_info_setup_first_piece_time_head"
        Me.lblOrder_info_setup_first_piece_time_head.Size = New System.Drawing.Size(195, 20)
        Me.lblOrder_info_setup_first_piece_time_head.TabIndex = 34
        Me.lblOrder_info_setup_first_piece_time_head.Text = "Time approved FB to best"
        '
        'lblOrder_info_setup_first_piece_time
        '
        Me.lblOrder_info_setup_first_piece_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_first_piece_time.Location = New System.Drawing.Point(201, 78)
        Me.lblOrder_info_setup_first_piece_time.Name = "lblOrder_info_setup_first_piece_time"
        Me.lblOrder_info_setup_first_piece_time.Size = New System.Drawing.Size(142, 19)
        Me.lblOrder_info_setup_first_piece_time.TabIndex = 35
        Me.lblOrder_info_setup_first_piece_time.Text = "--"
        '
        'lblOrder_info_setup_order_started_by_head
        '
        Me.lblOrder_info_setup_order_started_by_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_order_started_by_head.Location = New System.Drawing.Point(6, 60)
        Me.lblOrder_info_setup_order_started_by_head.Name = "lblOrder_info_setup_order_started_by_head"
        Me.lblOrder_info_setup_order_started_by_head.Size = New System.Drawing.Size(155, 20)
        Me.lblOrder_info_setup_order_started_by_head.TabIndex = 32
        Me.lblOrder_info_setup_order_started_by_head.Text = "Order started by"
        '
        'lblOrder_info_setup_order_started_by
        '
        Me.lblOrder_info_setup_order_started_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_order_started_by.Location = New System.Drawing.Point(6, 78)
        Me.lblOrder_info_setup_order_started_by.Name = "lblOrder_info_setup_order_started_by"
        Me.lblOrder_info_setup_order_started_by.Size = New System.Drawing.Size(142, 19)
        Me.lblOrder_info_setup_order_started_by.TabIndex = 33
        Me.lblOrder_info_setup_order_started_by.Text = "--"
        '
        'lblOrder_info_setup_planned_head
        '
        Me.lblOrder_info_setup_planned_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_planned_head.Location = New System.Drawing.Point(6, 17)
        Me.lblOrder_info_setup_planned_head.Name = "lblOrder_info_setup_planned_head"
        Me.lblOrder_info_setup_planned_head.Size = New System.Drawing.Size(87, 18)
        Me.lblOrder_info_setup_planned_head.TabIndex = 31
        Me.lblOrder_info_setup_planned_head.Text = "Planned"
        '
        'lblOrder_info_setup_planned
        '
        Me.lblOrder_info_setup_planned.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_planned.Location = New System.Drawing.Point(8, 40)
        Me.lblOrder_info_setup_planned.Name = "lblOrder_info_setup_planned"
        Me.lblOrder_info_setup_planned.Size = New System.Drawing.Size(82, 20)
        Me.lblOrder_info_setup_planned.TabIndex = 23
        Me.lblOrder_info_setup_planned.Text = "--"
        '
        'lblOrder_info_setup_real
        '
        Me.lblOrder_info_setup_real.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_real.Location = New System.Drawing.Point(201, 40)
        Me.lblOrder_info_setup_real.Name = "lblOrder_info_setup_real"
        Me.lblOrder_info_setup_real.Size = New System.Drawing.Size(73, 20)
        Me.lblOrder_info_setup_real.TabIndex = 21
        Me.lblOrder_info_setup_real.Text = "--"
        '
        'lblOrder_info_setup_real_head
        '
        Me.lblOrder_info_setup_real_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_info_setup_real_head.Location = New System.Drawing.Point(201, 15)
        Me.lblOrder_info_setup_real_head.Name = "lblOrder_info_setup_real_head"
        Me.lblOrder_info_setup_real_head.Size = New System.Drawing.Size(65, 20)
        Me.lblOrder_info_setup_real_head.TabIndex = 20
        Me.lblOrder_info_setup_real_head.Text = "Real"
        '
        'btnOrder_info_cancel
        '
        Me.btnOrder_info_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_info_cancel.Location = New System.Drawing.Point(870, 687)
        Me.btnOrder_info_cancel.Name = "btnOrder_info_cancel"
        Me.btnOrder_info_cancel.Size = New System.Drawing.Size(132, 31)
        Me.btnOrder_info_cancel.TabIndex = 141
        Me.btnOrder_info_cancel.Text = "Cancel"
        Me.btnOrder_info_cancel.UseVisualStyleBackColor = True
        '
        'frmOrder_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnOrder_info_cancel)
        Me.Controls.Add(Me.tblpDetail_parts)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOrder_info"
        Me.Text = "frmOrder_info"
        Me.tblpDetail_parts.ResumeLayout(False)
        Me.gpbOrder_info.ResumeLayout(False)
        Me.gpbOrder_info_TAK.ResumeLayout(False)
        Me.gpbOrder_info_scrap.ResumeLayout(False)
        Me.gpbOrder_info_tool.ResumeLayout(False)
        Me.gpbOrder_info_time.ResumeLayout(False)
        Me.gpbOrder_info_quantity.ResumeLayout(False)
        Me.gpbOrder_info_setup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpDetail_parts As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gpbOrder_info As System.Windows.Forms.GroupBox
    Friend WithEvents txtOrder_info_cavities As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_cavities_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_start_date_head As System.Windows.Forms.Label
    Friend WithEvents lblParts_detail_start_date As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_op_no As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_op_no_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_wo_no_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_work_order_no As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_cavity_reduction As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_part_no_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_part_no As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_cavity_reduction_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_stop_date_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_part_description_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_part_description As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_stop_date As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_card_no_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_card_no As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_machine_id_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_machine_id As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_info_TAK As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrder_info_quality As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_quality_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_TAK As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_TAK_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_speed As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_speed_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_machine_eff As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_machine_eff_head As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_info_scrap As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrder_info_erp_scrap_qty_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_erp_scrap_qty As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_procent_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_scrap_procent As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_scrap_qty_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_scrap_qty As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_info_tool As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrder_info_mother_form As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_mother_form_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_tool_id As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_tool_id_head As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_info_time As System.Windows.Forms.GroupBox
    Friend WithEvents txtOrder_info_stoptime_during_prod_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_stoptime_during_prod_time_head As System.Windows.Forms.Label
    Friend WithEvents txtOrder_info_runtime_machine As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_runtime_machine_head As System.Windows.Forms.Label
    Friend WithEvents txtOrder_info_planned_cycle_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_planned_cycle_time_head As System.Windows.Forms.Label
    Friend WithEvents txtOrder_info_real_cycle_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_real_cycle_time_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_real_unit_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_plan_unit_time_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_real_unit_time_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_plan_unit_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_plan_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_plan_time_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_tot_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_tot_time_head As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_info_quantity As System.Windows.Forms.GroupBox
    Friend WithEvents txtOrder_info_machine_qty As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_machine_qty_head As System.Windows.Forms.Label
    Friend WithEvents txtOrder_info_machine_cycles As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_machine_cycles_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_planned_qty_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_planned_qty As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_good_qty_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_erp_qty As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_good_qty As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_erp_qty_head As System.Windows.Forms.Label
    Friend WithEvents gpbOrder_info_setup As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrder_info_setup_emp_first_piece_wo_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_emp_first_piece_wo As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_note_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_note As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_type_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_type As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_order_ended_by_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_order_ended_by As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_first_piece_time_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_first_piece_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_order_started_by_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_order_started_by As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_planned_head As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_planned As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_real As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_setup_real_head As System.Windows.Forms.Label
    Friend WithEvents btnOrder_info_cancel As System.Windows.Forms.Button
    Friend WithEvents lblRem_time_value As System.Windows.Forms.Label
    Friend WithEvents lblEstimated_finished_time_value As System.Windows.Forms.Label
    Friend WithEvents lblRem_hours As System.Windows.Forms.Label
    Friend WithEvents lblEstimated_finished_time As System.Windows.Forms.Label
    Friend WithEvents lblRem_qty_value As System.Windows.Forms.Label
    Friend WithEvents lblRem_qty As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_stoptime_during_wo_time As System.Windows.Forms.Label
    Friend WithEvents lblOrder_info_stoptime_during_wo_time_head As System.Windows.Forms.Label
End Class
