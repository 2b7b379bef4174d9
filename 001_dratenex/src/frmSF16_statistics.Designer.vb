<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF16_statistics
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF16_statistics))
        Me.tabSF9 = New System.Windows.Forms.TabControl()
        Me.tabpSF9 = New System.Windows.Forms.TabPage()
        Me.gpbSF9 = New System.Windows.Forms.GroupBox()
        Me.btnSF16_statistics_subtract_day = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_subtract_week = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_add_day = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_add_week = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_current_week = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_current_day = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_current_shift = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_yesterday = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_today = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_last_week = New System.Windows.Forms.Button()
        Me.btnSF16_statistics_this_week = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSubtracted_time = New System.Windows.Forms.Label()
        Me.lblSF16_statistics_grid_header = New System.Windows.Forms.Label()
        Me.dgvSF16_statistics = New System.Windows.Forms.DataGridView()
        Me.lblSF16_statistics_hours_in_cell = New System.Windows.Forms.Label()
        Me.lblSF16_statistics_OPE = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSF_cancel = New System.Windows.Forms.Button()
        Me.gpbSF9_head = New System.Windows.Forms.GroupBox()
        Me.picLabel_types = New System.Windows.Forms.PictureBox()
        Me.lblSF16_head = New System.Windows.Forms.Label()
        Me.tabSF9.SuspendLayout()
        Me.tabpSF9.SuspendLayout()
        Me.gpbSF9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvSF16_statistics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSF9_head.SuspendLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabSF9
        '
        Me.tabSF9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSF9.Controls.Add(Me.tabpSF9)
        Me.tabSF9.Location = New System.Drawing.Point(2, 12)
        Me.tabSF9.Multiline = True
        Me.tabSF9.Name = "tabSF9"
        Me.tabSF9.SelectedIndex = 0
        Me.tabSF9.Size = New System.Drawing.Size(703, 629)
        Me.tabSF9.TabIndex = 80
        Me.tabSF9.TabStop = False
        '
        'tabpSF9
        '
        Me.tabpSF9.Controls.Add(Me.gpbSF9)
        Me.tabpSF9.Controls.Add(Me.gpbSF9_head)
        Me.tabpSF9.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF9.Name = "tabpSF9"
        Me.tabpSF9.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF9.Size = New System.Drawing.Size(695, 603)
        Me.tabpSF9.TabIndex = 0
        Me.tabpSF9.Text = "SF16"
        Me.tabpSF9.UseVisualStyleBackColor = True
        '
        'gpbSF9
        '
        Me.gpbSF9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSF9.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_subtract_day)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_subtract_week)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_add_day)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_add_week)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_current_week)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_current_day)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_current_shift)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_yesterday)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_today)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_last_week)
        Me.gpbSF9.Controls.Add(Me.btnSF16_statistics_this_week)
        Me.gpbSF9.Controls.Add(Me.GroupBox1)
        Me.gpbSF9.Controls.Add(Me.btnSF_cancel)
        Me.gpbSF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbSF9.Location = New System.Drawing.Point(3, 39)
        Me.gpbSF9.Name = "gpbSF9"
        Me.gpbSF9.Size = New System.Drawing.Size(683, 553)
        Me.gpbSF9.TabIndex = 70
        Me.gpbSF9.TabStop = False
        '
        'btnSF16_statistics_subtract_day
        '
        Me.btnSF16_statistics_subtract_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_subtract_day.Location = New System.Drawing.Point(22, 421)
        Me.btnSF16_statistics_subtract_day.Name = "btnSF16_statistics_subtract_day"
        Me.btnSF16_statistics_subtract_day.Size = New System.Drawing.Size(78, 63)
        Me.btnSF16_statistics_subtract_day.TabIndex = 123
        Me.btnSF16_statistics_subtract_day.Text = "-"
        Me.btnSF16_statistics_subtract_day.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_subtract_week
        '
        Me.btnSF16_statistics_subtract_week.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_subtract_week.Location = New System.Drawing.Point(22, 490)
        Me.btnSF16_statistics_subtract_week.Name = "btnSF16_statistics_subtract_week"
        Me.btnSF16_statistics_subtract_week.Size = New System.Drawing.Size(78, 63)
        Me.btnSF16_statistics_subtract_week.TabIndex = 122
        Me.btnSF16_statistics_subtract_week.Text = "-"
        Me.btnSF16_statistics_subtract_week.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_add_day
        '
        Me.btnSF16_statistics_add_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_add_day.Location = New System.Drawing.Point(262, 421)
        Me.btnSF16_statistics_add_day.Name = "btnSF16_statistics_add_day"
        Me.btnSF16_statistics_add_day.Size = New System.Drawing.Size(78, 63)
        Me.btnSF16_statistics_add_day.TabIndex = 121
        Me.btnSF16_statistics_add_day.Text = "+"
        Me.btnSF16_statistics_add_day.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_add_week
        '
        Me.btnSF16_statistics_add_week.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_add_week.Location = New System.Drawing.Point(262, 490)
        Me.btnSF16_statistics_add_week.Name = "btnSF16_statistics_add_week"
        Me.btnSF16_statistics_add_week.Size = New System.Drawing.Size(78, 63)
        Me.btnSF16_statistics_add_week.TabIndex = 120
        Me.btnSF16_statistics_add_week.Text = "+"
        Me.btnSF16_statistics_add_week.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_current_week
        '
        Me.btnSF16_statistics_current_week.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_current_week.Location = New System.Drawing.Point(103, 490)
        Me.btnSF16_statistics_current_week.Name = "btnSF16_statistics_current_week"
        Me.btnSF16_statistics_current_week.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_current_week.TabIndex = 119
        Me.btnSF16_statistics_current_week.Text = "Innevarande vecka"
        Me.btnSF16_statistics_current_week.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_current_day
        '
        Me.btnSF16_statistics_current_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_current_day.Location = New System.Drawing.Point(103, 421)
        Me.btnSF16_statistics_current_day.Name = "btnSF16_statistics_current_day"
        Me.btnSF16_statistics_current_day.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_current_day.TabIndex = 118
        Me.btnSF16_statistics_current_day.Text = "Innevarande dygn"
        Me.btnSF16_statistics_current_day.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_current_shift
        '
        Me.btnSF16_statistics_current_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_current_shift.Location = New System.Drawing.Point(103, 352)
        Me.btnSF16_statistics_current_shift.Name = "btnSF16_statistics_current_shift"
        Me.btnSF16_statistics_current_shift.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_current_shift.TabIndex = 117
        Me.btnSF16_statistics_current_shift.Text = "Innevarande skift"
        Me.btnSF16_statistics_current_shift.UseVisualStyleBackColor = True
        '
        'btnSF16_statistics_yesterday
        '
        Me.btnSF16_statistics_yesterday.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_yesterday.Location = New System.Drawing.Point(514, 352)
        Me.btnSF16_statistics_yesterday.Name = "btnSF16_statistics_yesterday"
        Me.btnSF16_statistics_yesterday.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_yesterday.TabIndex = 116
        Me.btnSF16_statistics_yesterday.Text = "Dygn -1"
        Me.btnSF16_statistics_yesterday.UseVisualStyleBackColor = True
        Me.btnSF16_statistics_yesterday.Visible = False
        '
        'btnSF16_statistics_today
        '
        Me.btnSF16_statistics_today.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_today.Location = New System.Drawing.Point(447, 406)
        Me.btnSF16_statistics_today.Name = "btnSF16_statistics_today"
        Me.btnSF16_statistics_today.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_today.TabIndex = 115
        Me.btnSF16_statistics_today.Text = "Dygn"
        Me.btnSF16_statistics_today.UseVisualStyleBackColor = True
        Me.btnSF16_statistics_today.Visible = False
        '
        'btnSF16_statistics_last_week
        '
        Me.btnSF16_statistics_last_week.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_last_week.Location = New System.Drawing.Point(514, 386)
        Me.btnSF16_statistics_last_week.Name = "btnSF16_statistics_last_week"
        Me.btnSF16_statistics_last_week.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_last_week.TabIndex = 114
        Me.btnSF16_statistics_last_week.Text = "Vecka -1"
        Me.btnSF16_statistics_last_week.UseVisualStyleBackColor = True
        Me.btnSF16_statistics_last_week.Visible = False
        '
        'btnSF16_statistics_this_week
        '
        Me.btnSF16_statistics_this_week.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF16_statistics_this_week.Location = New System.Drawing.Point(447, 352)
        Me.btnSF16_statistics_this_week.Name = "btnSF16_statistics_this_week"
        Me.btnSF16_statistics_this_week.Size = New System.Drawing.Size(153, 63)
        Me.btnSF16_statistics_this_week.TabIndex = 114
        Me.btnSF16_statistics_this_week.Text = "Vecka"
        Me.btnSF16_statistics_this_week.UseVisualStyleBackColor = True
        Me.btnSF16_statistics_this_week.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblSubtracted_time)
        Me.GroupBox1.Controls.Add(Me.lblSF16_statistics_grid_header)
        Me.GroupBox1.Controls.Add(Me.dgvSF16_statistics)
        Me.GroupBox1.Controls.Add(Me.lblSF16_statistics_hours_in_cell)
        Me.GroupBox1.Controls.Add(Me.lblSF16_statistics_OPE)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(665, 327)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Utfall"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(196, 209)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Ej produktionstid borträknad:"
        '
        'lblSubtracted_time
        '
        Me.lblSubtracted_time.AutoSize = True
        Me.lblSubtracted_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubtracted_time.Location = New System.Drawing.Point(195, 231)
        Me.lblSubtracted_time.Name = "lblSubtracted_time"
        Me.lblSubtracted_time.Size = New System.Drawing.Size(43, 24)
        Me.lblSubtracted_time.TabIndex = 6
        Me.lblSubtracted_time.Text = "111"
        '
        'lblSF16_statistics_grid_header
        '
        Me.lblSF16_statistics_grid_header.AutoSize = True
        Me.lblSF16_statistics_grid_header.Location = New System.Drawing.Point(12, 25)
        Me.lblSF16_statistics_grid_header.Name = "lblSF16_statistics_grid_header"
        Me.lblSF16_statistics_grid_header.Size = New System.Drawing.Size(170, 13)
        Me.lblSF16_statistics_grid_header.TabIndex = 5
        Me.lblSF16_statistics_grid_header.Text = "Antal producerade detaljer i cellen:"
        '
        'dgvSF16_statistics
        '
        Me.dgvSF16_statistics.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSF16_statistics.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvSF16_statistics.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSF16_statistics.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgvSF16_statistics.Location = New System.Drawing.Point(15, 46)
        Me.dgvSF16_statistics.MaximumSize = New System.Drawing.Size(644, 160)
        Me.dgvSF16_statistics.MinimumSize = New System.Drawing.Size(644, 160)
        Me.dgvSF16_statistics.Name = "dgvSF16_statistics"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSF16_statistics.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvSF16_statistics.Size = New System.Drawing.Size(644, 160)
        Me.dgvSF16_statistics.TabIndex = 4
        '
        'lblSF16_statistics_hours_in_cell
        '
        Me.lblSF16_statistics_hours_in_cell.AutoSize = True
        Me.lblSF16_statistics_hours_in_cell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF16_statistics_hours_in_cell.Location = New System.Drawing.Point(11, 231)
        Me.lblSF16_statistics_hours_in_cell.Name = "lblSF16_statistics_hours_in_cell"
        Me.lblSF16_statistics_hours_in_cell.Size = New System.Drawing.Size(43, 24)
        Me.lblSF16_statistics_hours_in_cell.TabIndex = 3
        Me.lblSF16_statistics_hours_in_cell.Text = "222"
        '
        'lblSF16_statistics_OPE
        '
        Me.lblSF16_statistics_OPE.AutoSize = True
        Me.lblSF16_statistics_OPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF16_statistics_OPE.Location = New System.Drawing.Point(11, 290)
        Me.lblSF16_statistics_OPE.Name = "lblSF16_statistics_OPE"
        Me.lblSF16_statistics_OPE.Size = New System.Drawing.Size(65, 24)
        Me.lblSF16_statistics_OPE.TabIndex = 2
        Me.lblSF16_statistics_OPE.Text = "81,1%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 268)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "OPE:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 209)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Antal kalendertimmar i cellen:"
        '
        'btnSF_cancel
        '
        Me.btnSF_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF_cancel.Location = New System.Drawing.Point(514, 475)
        Me.btnSF_cancel.Name = "btnSF_cancel"
        Me.btnSF_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnSF_cancel.TabIndex = 108
        Me.btnSF_cancel.Text = "Avbryt"
        Me.btnSF_cancel.UseVisualStyleBackColor = True
        '
        'gpbSF9_head
        '
        Me.gpbSF9_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSF9_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF9_head.Controls.Add(Me.picLabel_types)
        Me.gpbSF9_head.Controls.Add(Me.lblSF16_head)
        Me.gpbSF9_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbSF9_head.Name = "gpbSF9_head"
        Me.gpbSF9_head.Size = New System.Drawing.Size(683, 40)
        Me.gpbSF9_head.TabIndex = 69
        Me.gpbSF9_head.TabStop = False
        '
        'picLabel_types
        '
        Me.picLabel_types.Image = CType(resources.GetObject("picLabel_types.Image"), System.Drawing.Image)
        Me.picLabel_types.Location = New System.Drawing.Point(8, 10)
        Me.picLabel_types.Name = "picLabel_types"
        Me.picLabel_types.Size = New System.Drawing.Size(30, 28)
        Me.picLabel_types.TabIndex = 1
        Me.picLabel_types.TabStop = False
        '
        'lblSF16_head
        '
        Me.lblSF16_head.AutoSize = True
        Me.lblSF16_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF16_head.Location = New System.Drawing.Point(38, 12)
        Me.lblSF16_head.Name = "lblSF16_head"
        Me.lblSF16_head.Size = New System.Drawing.Size(119, 24)
        Me.lblSF16_head.TabIndex = 0
        Me.lblSF16_head.Text = "OPE period"
        '
        'frmSF16_statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 653)
        Me.Controls.Add(Me.tabSF9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF16_statistics"
        Me.Text = "frmSF16_statistics"
        Me.tabSF9.ResumeLayout(False)
        Me.tabpSF9.ResumeLayout(False)
        Me.gpbSF9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvSF16_statistics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSF9_head.ResumeLayout(False)
        Me.gpbSF9_head.PerformLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabSF9 As TabControl
    Friend WithEvents tabpSF9 As TabPage
    Friend WithEvents gpbSF9 As GroupBox
    Friend WithEvents btnSF16_statistics_last_week As Button
    Friend WithEvents btnSF16_statistics_this_week As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnSF_cancel As Button
    Friend WithEvents gpbSF9_head As GroupBox
    Friend WithEvents picLabel_types As PictureBox
    Friend WithEvents lblSF16_head As Label
    Friend WithEvents lblSF16_statistics_hours_in_cell As Label
    Friend WithEvents lblSF16_statistics_OPE As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents dgvSF16_statistics As DataGridView
    Friend WithEvents lblSF16_statistics_grid_header As Label
    Friend WithEvents btnSF16_statistics_yesterday As Button
    Friend WithEvents btnSF16_statistics_today As Button
    Friend WithEvents lblSubtracted_time As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnSF16_statistics_subtract_day As Button
    Friend WithEvents btnSF16_statistics_subtract_week As Button
    Friend WithEvents btnSF16_statistics_add_day As Button
    Friend WithEvents btnSF16_statistics_add_week As Button
    Friend WithEvents btnSF16_statistics_current_week As Button
    Friend WithEvents btnSF16_statistics_current_day As Button
    Friend WithEvents btnSF16_statistics_current_shift As Button
End Class
