<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF37Scrap_to_previous_op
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF37Scrap_to_previous_op))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gpbSF37Scrap_to_Previous = New System.Windows.Forms.GroupBox()
        Me.gpbCurrent_operation = New System.Windows.Forms.GroupBox()
        Me.txtSF37Scrap_to_previous_meter_per_roll = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_meter_per_roll = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_scrap_qty = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_scrap_qty = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_recalc_qty = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_recalc_qty = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_planned_qty = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_planned_qty = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_prima_qty = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_prima_qty = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_part_description = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_part_description = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_operation = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_operation = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_part_no = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_part_no = New System.Windows.Forms.Label()
        Me.gpbScrap_reporting_previous_op = New System.Windows.Forms.GroupBox()
        Me.gpbScrap_reporting = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSF37Scrap_to_previous_previous_meters = New System.Windows.Forms.Button()
        Me.btnSF37Scrap_to_previous_previous_scrap_reason = New System.Windows.Forms.Button()
        Me.btnSF37Scrap_to_previous_ok = New System.Windows.Forms.Button()
        Me.btnSF37Scrap_to_previous_add_scrap = New System.Windows.Forms.Button()
        Me.btnSF37Scrap_to_previous_delete_scrap = New System.Windows.Forms.Button()
        Me.txtSF37Scrap_to_previous_previous_meters = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_previous_meters = New System.Windows.Forms.Label()
        Me.lblSF37Scrap_to_previous_previous_scrap_reason = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_previous_scrap_reason = New System.Windows.Forms.TextBox()
        Me.dgvSF37Scrap_to_previous_previous_op = New System.Windows.Forms.DataGridView()
        Me.txtSF37Scrap_to_previous_difference = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_difference = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_previous_scrap_qty = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_previous_scrap_qty = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_previous_produced_qty = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_previous_produced_qty = New System.Windows.Forms.Label()
        Me.txtSF37Scrap_to_previous_previous_op = New System.Windows.Forms.TextBox()
        Me.lblSF37Scrap_to_previous_previous_op = New System.Windows.Forms.Label()
        Me.gpbOverview_head = New System.Windows.Forms.GroupBox()
        Me.picOverview = New System.Windows.Forms.PictureBox()
        Me.lblHeader_scrap_reporting_prev_op = New System.Windows.Forms.Label()
        Me.gpbSF37Scrap_to_Previous.SuspendLayout
        Me.gpbCurrent_operation.SuspendLayout
        Me.gpbScrap_reporting_previous_op.SuspendLayout
        Me.gpbScrap_reporting.SuspendLayout
        CType(Me.dgvSF37Scrap_to_previous_previous_op,System.ComponentModel.ISupportInitialize).BeginInit
        Me.gpbOverview_head.SuspendLayout
        CType(Me.picOverview,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'gpbSF37Scrap_to_Previous
        '
        Me.gpbSF37Scrap_to_Previous.Controls.Add(Me.gpbCurrent_operation)
        Me.gpbSF37Scrap_to_Previous.Controls.Add(Me.gpbScrap_reporting_previous_op)
        Me.gpbSF37Scrap_to_Previous.Location = New System.Drawing.Point(17, 51)
        Me.gpbSF37Scrap_to_Previous.Name = "gpbSF37Scrap_to_Previous"
        Me.gpbSF37Scrap_to_Previous.Size = New System.Drawing.Size(843, 615)
        Me.gpbSF37Scrap_to_Previous.TabIndex = 0
        Me.gpbSF37Scrap_to_Previous.TabStop = false
        '
        'gpbCurrent_operation
        '
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_meter_per_roll)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_meter_per_roll)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_scrap_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_scrap_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_recalc_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_recalc_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_planned_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_planned_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_prima_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_prima_qty)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_part_description)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_part_description)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_operation)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_operation)
        Me.gpbCurrent_operation.Controls.Add(Me.txtSF37Scrap_to_previous_part_no)
        Me.gpbCurrent_operation.Controls.Add(Me.lblSF37Scrap_to_previous_part_no)
        Me.gpbCurrent_operation.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.gpbCurrent_operation.Location = New System.Drawing.Point(9, 7)
        Me.gpbCurrent_operation.Name = "gpbCurrent_operation"
        Me.gpbCurrent_operation.Size = New System.Drawing.Size(823, 134)
        Me.gpbCurrent_operation.TabIndex = 1
        Me.gpbCurrent_operation.TabStop = false
        Me.gpbCurrent_operation.Text = "Innevarande operation"
        '
        'txtSF37Scrap_to_previous_meter_per_roll
        '
        Me.txtSF37Scrap_to_previous_meter_per_roll.Enabled = false
        Me.txtSF37Scrap_to_previous_meter_per_roll.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_meter_per_roll.Location = New System.Drawing.Point(505, 97)
        Me.txtSF37Scrap_to_previous_meter_per_roll.Name = "txtSF37Scrap_to_previous_meter_per_roll"
        Me.txtSF37Scrap_to_previous_meter_per_roll.Size = New System.Drawing.Size(112, 31)
        Me.txtSF37Scrap_to_previous_meter_per_roll.TabIndex = 16
        '
        'lblSF37Scrap_to_previous_meter_per_roll
        '
        Me.lblSF37Scrap_to_previous_meter_per_roll.AutoSize = true
        Me.lblSF37Scrap_to_previous_meter_per_roll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_meter_per_roll.Location = New System.Drawing.Point(502, 78)
        Me.lblSF37Scrap_to_previous_meter_per_roll.Name = "lblSF37Scrap_to_previous_meter_per_roll"
        Me.lblSF37Scrap_to_previous_meter_per_roll.Size = New System.Drawing.Size(108, 16)
        Me.lblSF37Scrap_to_previous_meter_per_roll.TabIndex = 15
        Me.lblSF37Scrap_to_previous_meter_per_roll.Text = "Meter per rulle"
        '
        'txtSF37Scrap_to_previous_scrap_qty
        '
        Me.txtSF37Scrap_to_previous_scrap_qty.Enabled = false
        Me.txtSF37Scrap_to_previous_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_scrap_qty.Location = New System.Drawing.Point(350, 97)
        Me.txtSF37Scrap_to_previous_scrap_qty.Name = "txtSF37Scrap_to_previous_scrap_qty"
        Me.txtSF37Scrap_to_previous_scrap_qty.Size = New System.Drawing.Size(147, 31)
        Me.txtSF37Scrap_to_previous_scrap_qty.TabIndex = 14
        '
        'lblSF37Scrap_to_previous_scrap_qty
        '
        Me.lblSF37Scrap_to_previous_scrap_qty.AutoSize = true
        Me.lblSF37Scrap_to_previous_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_scrap_qty.Location = New System.Drawing.Point(347, 78)
        Me.lblSF37Scrap_to_previous_scrap_qty.Name = "lblSF37Scrap_to_previous_scrap_qty"
        Me.lblSF37Scrap_to_previous_scrap_qty.Size = New System.Drawing.Size(146, 16)
        Me.lblSF37Scrap_to_previous_scrap_qty.TabIndex = 13
        Me.lblSF37Scrap_to_previous_scrap_qty.Text = "Kasserat antal rullar"
        Me.lblSF37Scrap_to_previous_scrap_qty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSF37Scrap_to_previous_recalc_qty
        '
        Me.txtSF37Scrap_to_previous_recalc_qty.Enabled = false
        Me.txtSF37Scrap_to_previous_recalc_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_recalc_qty.Location = New System.Drawing.Point(646, 97)
        Me.txtSF37Scrap_to_previous_recalc_qty.Name = "txtSF37Scrap_to_previous_recalc_qty"
        Me.txtSF37Scrap_to_previous_recalc_qty.Size = New System.Drawing.Size(145, 31)
        Me.txtSF37Scrap_to_previous_recalc_qty.TabIndex = 12
        '
        'lblSF37Scrap_to_previous_recalc_qty
        '
        Me.lblSF37Scrap_to_previous_recalc_qty.AutoSize = true
        Me.lblSF37Scrap_to_previous_recalc_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_recalc_qty.Location = New System.Drawing.Point(644, 78)
        Me.lblSF37Scrap_to_previous_recalc_qty.Name = "lblSF37Scrap_to_previous_recalc_qty"
        Me.lblSF37Scrap_to_previous_recalc_qty.Size = New System.Drawing.Size(151, 16)
        Me.lblSF37Scrap_to_previous_recalc_qty.TabIndex = 11
        Me.lblSF37Scrap_to_previous_recalc_qty.Text = "Omräknat antal rullar"
        '
        'txtSF37Scrap_to_previous_planned_qty
        '
        Me.txtSF37Scrap_to_previous_planned_qty.Enabled = false
        Me.txtSF37Scrap_to_previous_planned_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_planned_qty.Location = New System.Drawing.Point(646, 44)
        Me.txtSF37Scrap_to_previous_planned_qty.Name = "txtSF37Scrap_to_previous_planned_qty"
        Me.txtSF37Scrap_to_previous_planned_qty.Size = New System.Drawing.Size(145, 31)
        Me.txtSF37Scrap_to_previous_planned_qty.TabIndex = 10
        '
        'lblSF37Scrap_to_previous_planned_qty
        '
        Me.lblSF37Scrap_to_previous_planned_qty.AutoSize = true
        Me.lblSF37Scrap_to_previous_planned_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_planned_qty.Location = New System.Drawing.Point(642, 25)
        Me.lblSF37Scrap_to_previous_planned_qty.Name = "lblSF37Scrap_to_previous_planned_qty"
        Me.lblSF37Scrap_to_previous_planned_qty.Size = New System.Drawing.Size(143, 16)
        Me.lblSF37Scrap_to_previous_planned_qty.TabIndex = 9
        Me.lblSF37Scrap_to_previous_planned_qty.Text = "Planerat antal rullar"
        '
        'txtSF37Scrap_to_previous_prima_qty
        '
        Me.txtSF37Scrap_to_previous_prima_qty.Enabled = false
        Me.txtSF37Scrap_to_previous_prima_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_prima_qty.Location = New System.Drawing.Point(211, 97)
        Me.txtSF37Scrap_to_previous_prima_qty.Name = "txtSF37Scrap_to_previous_prima_qty"
        Me.txtSF37Scrap_to_previous_prima_qty.Size = New System.Drawing.Size(112, 31)
        Me.txtSF37Scrap_to_previous_prima_qty.TabIndex = 8
        '
        'lblSF37Scrap_to_previous_prima_qty
        '
        Me.lblSF37Scrap_to_previous_prima_qty.AutoSize = true
        Me.lblSF37Scrap_to_previous_prima_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_prima_qty.Location = New System.Drawing.Point(207, 78)
        Me.lblSF37Scrap_to_previous_prima_qty.Name = "lblSF37Scrap_to_previous_prima_qty"
        Me.lblSF37Scrap_to_previous_prima_qty.Size = New System.Drawing.Size(86, 16)
        Me.lblSF37Scrap_to_previous_prima_qty.TabIndex = 7
        Me.lblSF37Scrap_to_previous_prima_qty.Text = "Prima antal"
        '
        'txtSF37Scrap_to_previous_part_description
        '
        Me.txtSF37Scrap_to_previous_part_description.Enabled = false
        Me.txtSF37Scrap_to_previous_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_part_description.Location = New System.Drawing.Point(211, 44)
        Me.txtSF37Scrap_to_previous_part_description.Name = "txtSF37Scrap_to_previous_part_description"
        Me.txtSF37Scrap_to_previous_part_description.Size = New System.Drawing.Size(397, 31)
        Me.txtSF37Scrap_to_previous_part_description.TabIndex = 6
        '
        'lblSF37Scrap_to_previous_part_description
        '
        Me.lblSF37Scrap_to_previous_part_description.AutoSize = true
        Me.lblSF37Scrap_to_previous_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_part_description.Location = New System.Drawing.Point(207, 25)
        Me.lblSF37Scrap_to_previous_part_description.Name = "lblSF37Scrap_to_previous_part_description"
        Me.lblSF37Scrap_to_previous_part_description.Size = New System.Drawing.Size(85, 16)
        Me.lblSF37Scrap_to_previous_part_description.TabIndex = 5
        Me.lblSF37Scrap_to_previous_part_description.Text = "Benämning"
        '
        'txtSF37Scrap_to_previous_operation
        '
        Me.txtSF37Scrap_to_previous_operation.Enabled = false
        Me.txtSF37Scrap_to_previous_operation.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_operation.Location = New System.Drawing.Point(10, 97)
        Me.txtSF37Scrap_to_previous_operation.Name = "txtSF37Scrap_to_previous_operation"
        Me.txtSF37Scrap_to_previous_operation.Size = New System.Drawing.Size(104, 31)
        Me.txtSF37Scrap_to_previous_operation.TabIndex = 4
        '
        'lblSF37Scrap_to_previous_operation
        '
        Me.lblSF37Scrap_to_previous_operation.AutoSize = true
        Me.lblSF37Scrap_to_previous_operation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_operation.Location = New System.Drawing.Point(6, 78)
        Me.lblSF37Scrap_to_previous_operation.Name = "lblSF37Scrap_to_previous_operation"
        Me.lblSF37Scrap_to_previous_operation.Size = New System.Drawing.Size(76, 16)
        Me.lblSF37Scrap_to_previous_operation.TabIndex = 3
        Me.lblSF37Scrap_to_previous_operation.Text = "Operation"
        '
        'txtSF37Scrap_to_previous_part_no
        '
        Me.txtSF37Scrap_to_previous_part_no.Enabled = false
        Me.txtSF37Scrap_to_previous_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_part_no.Location = New System.Drawing.Point(10, 44)
        Me.txtSF37Scrap_to_previous_part_no.Name = "txtSF37Scrap_to_previous_part_no"
        Me.txtSF37Scrap_to_previous_part_no.Size = New System.Drawing.Size(184, 31)
        Me.txtSF37Scrap_to_previous_part_no.TabIndex = 2
        '
        'lblSF37Scrap_to_previous_part_no
        '
        Me.lblSF37Scrap_to_previous_part_no.AutoSize = true
        Me.lblSF37Scrap_to_previous_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSF37Scrap_to_previous_part_no.Location = New System.Drawing.Point(6, 25)
        Me.lblSF37Scrap_to_previous_part_no.Name = "lblSF37Scrap_to_previous_part_no"
        Me.lblSF37Scrap_to_previous_part_no.Size = New System.Drawing.Size(52, 16)
        Me.lblSF37Scrap_to_previous_part_no.TabIndex = 1
        Me.lblSF37Scrap_to_previous_part_no.Text = "Artikel"
        '
        'gpbScrap_reporting_previous_op
        '
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.gpbScrap_reporting)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.dgvSF37Scrap_to_previous_previous_op)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.txtSF37Scrap_to_previous_difference)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.lblSF37Scrap_to_previous_difference)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.txtSF37Scrap_to_previous_previous_scrap_qty)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.lblSF37Scrap_to_previous_previous_scrap_qty)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.txtSF37Scrap_to_previous_previous_produced_qty)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.lblSF37Scrap_to_previous_previous_produced_qty)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.txtSF37Scrap_to_previous_previous_op)
        Me.gpbScrap_reporting_previous_op.Controls.Add(Me.lblSF37Scrap_to_previous_previous_op)
        Me.gpbScrap_reporting_previous_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gpbScrap_reporting_previous_op.Location = New System.Drawing.Point(9, 147)
        Me.gpbScrap_reporting_previous_op.Name = "gpbScrap_reporting_previous_op"
        Me.gpbScrap_reporting_previous_op.Size = New System.Drawing.Size(823, 462)
        Me.gpbScrap_reporting_previous_op.TabIndex = 0
        Me.gpbScrap_reporting_previous_op.TabStop = false
        Me.gpbScrap_reporting_previous_op.Text = "Kassationsredovisning förgående operation"
        '
        'gpbScrap_reporting
        '
        Me.gpbScrap_reporting.Controls.Add(Me.btnCancel)
        Me.gpbScrap_reporting.Controls.Add(Me.btnSF37Scrap_to_previous_previous_meters)
        Me.gpbScrap_reporting.Controls.Add(Me.btnSF37Scrap_to_previous_previous_scrap_reason)
        Me.gpbScrap_reporting.Controls.Add(Me.btnSF37Scrap_to_previous_ok)
        Me.gpbScrap_reporting.Controls.Add(Me.btnSF37Scrap_to_previous_add_scrap)
        Me.gpbScrap_reporting.Controls.Add(Me.btnSF37Scrap_to_previous_delete_scrap)
        Me.gpbScrap_reporting.Controls.Add(Me.txtSF37Scrap_to_previous_previous_meters)
        Me.gpbScrap_reporting.Controls.Add(Me.lblSF37Scrap_to_previous_previous_meters)
        Me.gpbScrap_reporting.Controls.Add(Me.lblSF37Scrap_to_previous_previous_scrap_reason)
        Me.gpbScrap_reporting.Controls.Add(Me.txtSF37Scrap_to_previous_previous_scrap_reason)
        Me.gpbScrap_reporting.Location = New System.Drawing.Point(11, 341)
        Me.gpbScrap_reporting.Name = "gpbScrap_reporting"
        Me.gpbScrap_reporting.Size = New System.Drawing.Size(785, 113)
        Me.gpbScrap_reporting.TabIndex = 15
        Me.gpbScrap_reporting.TabStop = false
        Me.gpbScrap_reporting.Text = "Kassationsredovisning"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(636, 27)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(136, 34)
        Me.btnCancel.TabIndex = 246
        Me.btnCancel.Text = "Avbryt"
        Me.btnCancel.UseVisualStyleBackColor = true
        '
        'btnSF37Scrap_to_previous_previous_meters
        '
        Me.btnSF37Scrap_to_previous_previous_meters.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.btnSF37Scrap_to_previous_previous_meters.Image = CType(resources.GetObject("btnSF37Scrap_to_previous_previous_meters.Image"),System.Drawing.Image)
        Me.btnSF37Scrap_to_previous_previous_meters.Location = New System.Drawing.Point(232, 74)
        Me.btnSF37Scrap_to_previous_previous_meters.Name = "btnSF37Scrap_to_previous_previous_meters"
        Me.btnSF37Scrap_to_previous_previous_meters.Size = New System.Drawing.Size(31, 31)
        Me.btnSF37Scrap_to_previous_previous_meters.TabIndex = 245
        Me.btnSF37Scrap_to_previous_previous_meters.Text = "?"
        Me.btnSF37Scrap_to_previous_previous_meters.UseVisualStyleBackColor = true
        '
        'btnSF37Scrap_to_previous_previous_scrap_reason
        '
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.Image = CType(resources.GetObject("btnSF37Scrap_to_previous_previous_scrap_reason.Image"),System.Drawing.Image)
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.Location = New System.Drawing.Point(232, 30)
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.Name = "btnSF37Scrap_to_previous_previous_scrap_reason"
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.Size = New System.Drawing.Size(31, 31)
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.TabIndex = 244
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.Text = "?"
        Me.btnSF37Scrap_to_previous_previous_scrap_reason.UseVisualStyleBackColor = true
        '
        'btnSF37Scrap_to_previous_ok
        '
        Me.btnSF37Scrap_to_previous_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF37Scrap_to_previous_ok.Location = New System.Drawing.Point(635, 73)
        Me.btnSF37Scrap_to_previous_ok.Name = "btnSF37Scrap_to_previous_ok"
        Me.btnSF37Scrap_to_previous_ok.Size = New System.Drawing.Size(136, 34)
        Me.btnSF37Scrap_to_previous_ok.TabIndex = 19
        Me.btnSF37Scrap_to_previous_ok.Text = "Godkänn"
        Me.btnSF37Scrap_to_previous_ok.UseVisualStyleBackColor = true
        '
        'btnSF37Scrap_to_previous_add_scrap
        '
        Me.btnSF37Scrap_to_previous_add_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF37Scrap_to_previous_add_scrap.Location = New System.Drawing.Point(483, 27)
        Me.btnSF37Scrap_to_previous_add_scrap.Name = "btnSF37Scrap_to_previous_add_scrap"
        Me.btnSF37Scrap_to_previous_add_scrap.Size = New System.Drawing.Size(136, 34)
        Me.btnSF37Scrap_to_previous_add_scrap.TabIndex = 18
        Me.btnSF37Scrap_to_previous_add_scrap.Text = "Lägg till"
        Me.btnSF37Scrap_to_previous_add_scrap.UseVisualStyleBackColor = true
        '
        'btnSF37Scrap_to_previous_delete_scrap
        '
        Me.btnSF37Scrap_to_previous_delete_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF37Scrap_to_previous_delete_scrap.Location = New System.Drawing.Point(483, 74)
        Me.btnSF37Scrap_to_previous_delete_scrap.Name = "btnSF37Scrap_to_previous_delete_scrap"
        Me.btnSF37Scrap_to_previous_delete_scrap.Size = New System.Drawing.Size(136, 34)
        Me.btnSF37Scrap_to_previous_delete_scrap.TabIndex = 17
        Me.btnSF37Scrap_to_previous_delete_scrap.Text = "Ta bort"
        Me.btnSF37Scrap_to_previous_delete_scrap.UseVisualStyleBackColor = true
        Me.btnSF37Scrap_to_previous_delete_scrap.Visible = false
        '
        'txtSF37Scrap_to_previous_previous_meters
        '
        Me.txtSF37Scrap_to_previous_previous_meters.Enabled = false
        Me.txtSF37Scrap_to_previous_previous_meters.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtSF37Scrap_to_previous_previous_meters.Location = New System.Drawing.Point(265, 74)
        Me.txtSF37Scrap_to_previous_previous_meters.Name = "txtSF37Scrap_to_previous_previous_meters"
        Me.txtSF37Scrap_to_previous_previous_meters.Size = New System.Drawing.Size(187, 31)
        Me.txtSF37Scrap_to_previous_previous_meters.TabIndex = 16
        '
        'lblSF37Scrap_to_previous_previous_meters
        '
        Me.lblSF37Scrap_to_previous_previous_meters.AutoSize = true
        Me.lblSF37Scrap_to_previous_previous_meters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF37Scrap_to_previous_previous_meters.Location = New System.Drawing.Point(6, 82)
        Me.lblSF37Scrap_to_previous_previous_meters.Name = "lblSF37Scrap_to_previous_previous_meters"
        Me.lblSF37Scrap_to_previous_previous_meters.Size = New System.Drawing.Size(86, 16)
        Me.lblSF37Scrap_to_previous_previous_meters.TabIndex = 15
        Me.lblSF37Scrap_to_previous_previous_meters.Text = "Antal meter"
        '
        'lblSF37Scrap_to_previous_previous_scrap_reason
        '
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.AutoSize = true
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.Location = New System.Drawing.Point(6, 38)
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.Name = "lblSF37Scrap_to_previous_previous_scrap_reason"
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.Size = New System.Drawing.Size(123, 16)
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.TabIndex = 6
        Me.lblSF37Scrap_to_previous_previous_scrap_reason.Text = "Kassationsorsak"
        '
        'txtSF37Scrap_to_previous_previous_scrap_reason
        '
        Me.txtSF37Scrap_to_previous_previous_scrap_reason.Enabled = false
        Me.txtSF37Scrap_to_previous_previous_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtSF37Scrap_to_previous_previous_scrap_reason.Location = New System.Drawing.Point(265, 30)
        Me.txtSF37Scrap_to_previous_previous_scrap_reason.Name = "txtSF37Scrap_to_previous_previous_scrap_reason"
        Me.txtSF37Scrap_to_previous_previous_scrap_reason.Size = New System.Drawing.Size(187, 31)
        Me.txtSF37Scrap_to_previous_previous_scrap_reason.TabIndex = 14
        '
        'dgvSF37Scrap_to_previous_previous_op
        '
        Me.dgvSF37Scrap_to_previous_previous_op.AllowUserToAddRows = false
        Me.dgvSF37Scrap_to_previous_previous_op.AllowUserToDeleteRows = false
        Me.dgvSF37Scrap_to_previous_previous_op.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvSF37Scrap_to_previous_previous_op.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSF37Scrap_to_previous_previous_op.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSF37Scrap_to_previous_previous_op.Location = New System.Drawing.Point(11, 98)
        Me.dgvSF37Scrap_to_previous_previous_op.Name = "dgvSF37Scrap_to_previous_previous_op"
        Me.dgvSF37Scrap_to_previous_previous_op.ReadOnly = true
        Me.dgvSF37Scrap_to_previous_previous_op.RowTemplate.Height = 35
        Me.dgvSF37Scrap_to_previous_previous_op.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSF37Scrap_to_previous_previous_op.Size = New System.Drawing.Size(785, 227)
        Me.dgvSF37Scrap_to_previous_previous_op.TabIndex = 13
        '
        'txtSF37Scrap_to_previous_difference
        '
        Me.txtSF37Scrap_to_previous_difference.Enabled = false
        Me.txtSF37Scrap_to_previous_difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_difference.Location = New System.Drawing.Point(646, 52)
        Me.txtSF37Scrap_to_previous_difference.Name = "txtSF37Scrap_to_previous_difference"
        Me.txtSF37Scrap_to_previous_difference.Size = New System.Drawing.Size(104, 31)
        Me.txtSF37Scrap_to_previous_difference.TabIndex = 12
        '
        'lblSF37Scrap_to_previous_difference
        '
        Me.lblSF37Scrap_to_previous_difference.AutoSize = true
        Me.lblSF37Scrap_to_previous_difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF37Scrap_to_previous_difference.Location = New System.Drawing.Point(642, 33)
        Me.lblSF37Scrap_to_previous_difference.Name = "lblSF37Scrap_to_previous_difference"
        Me.lblSF37Scrap_to_previous_difference.Size = New System.Drawing.Size(121, 16)
        Me.lblSF37Scrap_to_previous_difference.TabIndex = 11
        Me.lblSF37Scrap_to_previous_difference.Text = "Diff. att redovisa"
        '
        'txtSF37Scrap_to_previous_previous_scrap_qty
        '
        Me.txtSF37Scrap_to_previous_previous_scrap_qty.Enabled = false
        Me.txtSF37Scrap_to_previous_previous_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_previous_scrap_qty.Location = New System.Drawing.Point(435, 52)
        Me.txtSF37Scrap_to_previous_previous_scrap_qty.Name = "txtSF37Scrap_to_previous_previous_scrap_qty"
        Me.txtSF37Scrap_to_previous_previous_scrap_qty.Size = New System.Drawing.Size(104, 31)
        Me.txtSF37Scrap_to_previous_previous_scrap_qty.TabIndex = 10
        '
        'lblSF37Scrap_to_previous_previous_scrap_qty
        '
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.AutoSize = true
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.Location = New System.Drawing.Point(431, 33)
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.Name = "lblSF37Scrap_to_previous_previous_scrap_qty"
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.Size = New System.Drawing.Size(107, 16)
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.TabIndex = 9
        Me.lblSF37Scrap_to_previous_previous_scrap_qty.Text = "Kasserat antal"
        '
        'txtSF37Scrap_to_previous_previous_produced_qty
        '
        Me.txtSF37Scrap_to_previous_previous_produced_qty.Enabled = false
        Me.txtSF37Scrap_to_previous_previous_produced_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_previous_produced_qty.Location = New System.Drawing.Point(235, 52)
        Me.txtSF37Scrap_to_previous_previous_produced_qty.Name = "txtSF37Scrap_to_previous_previous_produced_qty"
        Me.txtSF37Scrap_to_previous_previous_produced_qty.Size = New System.Drawing.Size(104, 31)
        Me.txtSF37Scrap_to_previous_previous_produced_qty.TabIndex = 8
        '
        'lblSF37Scrap_to_previous_previous_produced_qty
        '
        Me.lblSF37Scrap_to_previous_previous_produced_qty.AutoSize = true
        Me.lblSF37Scrap_to_previous_previous_produced_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF37Scrap_to_previous_previous_produced_qty.Location = New System.Drawing.Point(231, 33)
        Me.lblSF37Scrap_to_previous_previous_produced_qty.Name = "lblSF37Scrap_to_previous_previous_produced_qty"
        Me.lblSF37Scrap_to_previous_previous_produced_qty.Size = New System.Drawing.Size(86, 16)
        Me.lblSF37Scrap_to_previous_previous_produced_qty.TabIndex = 7
        Me.lblSF37Scrap_to_previous_previous_produced_qty.Text = "Prima antal"
        '
        'txtSF37Scrap_to_previous_previous_op
        '
        Me.txtSF37Scrap_to_previous_previous_op.Enabled = false
        Me.txtSF37Scrap_to_previous_previous_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSF37Scrap_to_previous_previous_op.Location = New System.Drawing.Point(10, 52)
        Me.txtSF37Scrap_to_previous_previous_op.Name = "txtSF37Scrap_to_previous_previous_op"
        Me.txtSF37Scrap_to_previous_previous_op.Size = New System.Drawing.Size(159, 31)
        Me.txtSF37Scrap_to_previous_previous_op.TabIndex = 6
        '
        'lblSF37Scrap_to_previous_previous_op
        '
        Me.lblSF37Scrap_to_previous_previous_op.AutoSize = true
        Me.lblSF37Scrap_to_previous_previous_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF37Scrap_to_previous_previous_op.Location = New System.Drawing.Point(6, 33)
        Me.lblSF37Scrap_to_previous_previous_op.Name = "lblSF37Scrap_to_previous_previous_op"
        Me.lblSF37Scrap_to_previous_previous_op.Size = New System.Drawing.Size(163, 16)
        Me.lblSF37Scrap_to_previous_previous_op.TabIndex = 5
        Me.lblSF37Scrap_to_previous_previous_op.Text = "Föregående operation"
        '
        'gpbOverview_head
        '
        Me.gpbOverview_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbOverview_head.Controls.Add(Me.picOverview)
        Me.gpbOverview_head.Controls.Add(Me.lblHeader_scrap_reporting_prev_op)
        Me.gpbOverview_head.Location = New System.Drawing.Point(17, 12)
        Me.gpbOverview_head.Name = "gpbOverview_head"
        Me.gpbOverview_head.Size = New System.Drawing.Size(843, 40)
        Me.gpbOverview_head.TabIndex = 71
        Me.gpbOverview_head.TabStop = false
        '
        'picOverview
        '
        Me.picOverview.Image = CType(resources.GetObject("picOverview.Image"),System.Drawing.Image)
        Me.picOverview.Location = New System.Drawing.Point(8, 11)
        Me.picOverview.Name = "picOverview"
        Me.picOverview.Size = New System.Drawing.Size(30, 28)
        Me.picOverview.TabIndex = 1
        Me.picOverview.TabStop = false
        '
        'lblHeader_scrap_reporting_prev_op
        '
        Me.lblHeader_scrap_reporting_prev_op.AutoSize = true
        Me.lblHeader_scrap_reporting_prev_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblHeader_scrap_reporting_prev_op.Location = New System.Drawing.Point(44, 12)
        Me.lblHeader_scrap_reporting_prev_op.Name = "lblHeader_scrap_reporting_prev_op"
        Me.lblHeader_scrap_reporting_prev_op.Size = New System.Drawing.Size(431, 24)
        Me.lblHeader_scrap_reporting_prev_op.TabIndex = 0
        Me.lblHeader_scrap_reporting_prev_op.Text = "Kassationsredovisning, föregående operation"
        '
        'frmSF37Scrap_to_previous_op
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(870, 678)
        Me.Controls.Add(Me.gpbOverview_head)
        Me.Controls.Add(Me.gpbSF37Scrap_to_Previous)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "frmSF37Scrap_to_previous_op"
        Me.Text = "Kassation mot föregående operation"
        Me.gpbSF37Scrap_to_Previous.ResumeLayout(false)
        Me.gpbCurrent_operation.ResumeLayout(false)
        Me.gpbCurrent_operation.PerformLayout
        Me.gpbScrap_reporting_previous_op.ResumeLayout(false)
        Me.gpbScrap_reporting_previous_op.PerformLayout
        Me.gpbScrap_reporting.ResumeLayout(false)
        Me.gpbScrap_reporting.PerformLayout
        CType(Me.dgvSF37Scrap_to_previous_previous_op,System.ComponentModel.ISupportInitialize).EndInit
        Me.gpbOverview_head.ResumeLayout(false)
        Me.gpbOverview_head.PerformLayout
        CType(Me.picOverview,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents gpbSF37Scrap_to_Previous As System.Windows.Forms.GroupBox
    Friend WithEvents gpbOverview_head As System.Windows.Forms.GroupBox
    Friend WithEvents picOverview As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader_scrap_reporting_prev_op As System.Windows.Forms.Label
    Friend WithEvents gpbCurrent_operation As System.Windows.Forms.GroupBox
    Friend WithEvents txtSF37Scrap_to_previous_recalc_qty As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_recalc_qty As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_planned_qty As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_planned_qty As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_prima_qty As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_prima_qty As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_part_description As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_part_description As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_operation As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_operation As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_part_no As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_part_no As System.Windows.Forms.Label
    Friend WithEvents gpbScrap_reporting_previous_op As System.Windows.Forms.GroupBox
    Friend WithEvents txtSF37Scrap_to_previous_previous_scrap_reason As System.Windows.Forms.TextBox
    Friend WithEvents dgvSF37Scrap_to_previous_previous_op As System.Windows.Forms.DataGridView
    Friend WithEvents txtSF37Scrap_to_previous_difference As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_difference As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_previous_scrap_qty As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_previous_scrap_qty As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_previous_produced_qty As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_previous_produced_qty As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_previous_op As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_previous_op As System.Windows.Forms.Label
    Friend WithEvents gpbScrap_reporting As System.Windows.Forms.GroupBox
    Friend WithEvents btnSF37Scrap_to_previous_ok As System.Windows.Forms.Button
    Friend WithEvents btnSF37Scrap_to_previous_add_scrap As System.Windows.Forms.Button
    Friend WithEvents btnSF37Scrap_to_previous_delete_scrap As System.Windows.Forms.Button
    Friend WithEvents txtSF37Scrap_to_previous_previous_meters As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_previous_meters As System.Windows.Forms.Label
    Friend WithEvents lblSF37Scrap_to_previous_previous_scrap_reason As System.Windows.Forms.Label
    Friend WithEvents btnSF37Scrap_to_previous_previous_meters As System.Windows.Forms.Button
    Friend WithEvents btnSF37Scrap_to_previous_previous_scrap_reason As System.Windows.Forms.Button
    Friend WithEvents txtSF37Scrap_to_previous_meter_per_roll As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_meter_per_roll As System.Windows.Forms.Label
    Friend WithEvents txtSF37Scrap_to_previous_scrap_qty As System.Windows.Forms.TextBox
    Friend WithEvents lblSF37Scrap_to_previous_scrap_qty As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
