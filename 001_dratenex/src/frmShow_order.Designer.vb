<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShow_order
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
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShow_order))
    Me.tabShow_order = New System.Windows.Forms.TabControl()
    Me.tabpShow_order = New System.Windows.Forms.TabPage()
    Me.gpbShow_order = New System.Windows.Forms.GroupBox()
    Me.btnShow_report_history = New System.Windows.Forms.Button()
    Me.btnShow_order_report_scrap = New System.Windows.Forms.Button()
    Me.btnShow_order_report_qty = New System.Windows.Forms.Button()
    Me.btnShow_order_cancel = New System.Windows.Forms.Button()
    Me.dgvShow_order = New System.Windows.Forms.DataGridView()
    Me.gpbShow_order_head = New System.Windows.Forms.GroupBox()
    Me.picShow_order = New System.Windows.Forms.PictureBox()
    Me.lblShow_order_head = New System.Windows.Forms.Label()
    Me.picTop = New System.Windows.Forms.PictureBox()
    Me.tabShow_order.SuspendLayout()
    Me.tabpShow_order.SuspendLayout()
    Me.gpbShow_order.SuspendLayout()
    CType(Me.dgvShow_order, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gpbShow_order_head.SuspendLayout()
    CType(Me.picShow_order, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'tabShow_order
    '
    Me.tabShow_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.tabShow_order.Controls.Add(Me.tabpShow_order)
    Me.tabShow_order.Location = New System.Drawing.Point(1, 12)
    Me.tabShow_order.Multiline = True
    Me.tabShow_order.Name = "tabShow_order"
    Me.tabShow_order.SelectedIndex = 0
    Me.tabShow_order.Size = New System.Drawing.Size(1008, 647)
    Me.tabShow_order.TabIndex = 14
    Me.tabShow_order.TabStop = False
    '
    'tabpShow_order
    '
    Me.tabpShow_order.Controls.Add(Me.gpbShow_order)
    Me.tabpShow_order.Controls.Add(Me.gpbShow_order_head)
    Me.tabpShow_order.Location = New System.Drawing.Point(4, 22)
    Me.tabpShow_order.Name = "tabpShow_order"
    Me.tabpShow_order.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpShow_order.Size = New System.Drawing.Size(1000, 621)
    Me.tabpShow_order.TabIndex = 0
    Me.tabpShow_order.Text = "Show order"
    Me.tabpShow_order.UseVisualStyleBackColor = True
    '
    'gpbShow_order
    '
    Me.gpbShow_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gpbShow_order.BackColor = System.Drawing.Color.Transparent
    Me.gpbShow_order.Controls.Add(Me.btnShow_report_history)
    Me.gpbShow_order.Controls.Add(Me.btnShow_order_report_scrap)
    Me.gpbShow_order.Controls.Add(Me.btnShow_order_report_qty)
    Me.gpbShow_order.Controls.Add(Me.btnShow_order_cancel)
    Me.gpbShow_order.Controls.Add(Me.dgvShow_order)
    Me.gpbShow_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.gpbShow_order.Location = New System.Drawing.Point(3, 39)
    Me.gpbShow_order.Name = "gpbShow_order"
    Me.gpbShow_order.Size = New System.Drawing.Size(990, 579)
    Me.gpbShow_order.TabIndex = 70
    Me.gpbShow_order.TabStop = False
    '
    'btnShow_report_history
    '
    Me.btnShow_report_history.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnShow_report_history.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnShow_report_history.Location = New System.Drawing.Point(519, 510)
    Me.btnShow_report_history.Name = "btnShow_report_history"
    Me.btnShow_report_history.Size = New System.Drawing.Size(270, 63)
    Me.btnShow_report_history.TabIndex = 111
    Me.btnShow_report_history.Text = "Report history"
    Me.btnShow_report_history.UseVisualStyleBackColor = True
    '
    'btnShow_order_report_scrap
    '
    Me.btnShow_order_report_scrap.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnShow_order_report_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnShow_order_report_scrap.Location = New System.Drawing.Point(156, 510)
    Me.btnShow_order_report_scrap.Name = "btnShow_order_report_scrap"
    Me.btnShow_order_report_scrap.Size = New System.Drawing.Size(153, 63)
    Me.btnShow_order_report_scrap.TabIndex = 110
    Me.btnShow_order_report_scrap.Text = "Report scrap"
    Me.btnShow_order_report_scrap.UseVisualStyleBackColor = True
    Me.btnShow_order_report_scrap.Visible = False
    '
    'btnShow_order_report_qty
    '
    Me.btnShow_order_report_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnShow_order_report_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnShow_order_report_qty.Location = New System.Drawing.Point(329, 510)
    Me.btnShow_order_report_qty.Name = "btnShow_order_report_qty"
    Me.btnShow_order_report_qty.Size = New System.Drawing.Size(153, 63)
    Me.btnShow_order_report_qty.TabIndex = 109
    Me.btnShow_order_report_qty.Text = "Report qty"
    Me.btnShow_order_report_qty.UseVisualStyleBackColor = True
    Me.btnShow_order_report_qty.Visible = False
    '
    'btnShow_order_cancel
    '
    Me.btnShow_order_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnShow_order_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnShow_order_cancel.Location = New System.Drawing.Point(831, 510)
    Me.btnShow_order_cancel.Name = "btnShow_order_cancel"
    Me.btnShow_order_cancel.Size = New System.Drawing.Size(153, 63)
    Me.btnShow_order_cancel.TabIndex = 108
    Me.btnShow_order_cancel.Text = "Avbryt"
    Me.btnShow_order_cancel.UseVisualStyleBackColor = True
    '
    'dgvShow_order
    '
    Me.dgvShow_order.AllowUserToAddRows = False
    Me.dgvShow_order.AllowUserToDeleteRows = False
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dgvShow_order.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
    Me.dgvShow_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.dgvShow_order.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
    Me.dgvShow_order.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgvShow_order.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
    Me.dgvShow_order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgvShow_order.DefaultCellStyle = DataGridViewCellStyle6
    Me.dgvShow_order.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
    Me.dgvShow_order.Location = New System.Drawing.Point(6, 19)
    Me.dgvShow_order.MultiSelect = False
    Me.dgvShow_order.Name = "dgvShow_order"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgvShow_order.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
    Me.dgvShow_order.RowHeadersVisible = False
    Me.dgvShow_order.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dgvShow_order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dgvShow_order.Size = New System.Drawing.Size(978, 485)
    Me.dgvShow_order.TabIndex = 74
    Me.dgvShow_order.TabStop = False
    '
    'gpbShow_order_head
    '
    Me.gpbShow_order_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gpbShow_order_head.BackColor = System.Drawing.Color.Transparent
    Me.gpbShow_order_head.Controls.Add(Me.picShow_order)
    Me.gpbShow_order_head.Controls.Add(Me.lblShow_order_head)
    Me.gpbShow_order_head.Location = New System.Drawing.Point(3, -1)
    Me.gpbShow_order_head.Name = "gpbShow_order_head"
    Me.gpbShow_order_head.Size = New System.Drawing.Size(990, 40)
    Me.gpbShow_order_head.TabIndex = 69
    Me.gpbShow_order_head.TabStop = False
    '
    'picShow_order
    '
    Me.picShow_order.Image = CType(resources.GetObject("picShow_order.Image"), System.Drawing.Image)
    Me.picShow_order.Location = New System.Drawing.Point(8, 12)
    Me.picShow_order.Name = "picShow_order"
    Me.picShow_order.Size = New System.Drawing.Size(30, 28)
    Me.picShow_order.TabIndex = 1
    Me.picShow_order.TabStop = False
    '
    'lblShow_order_head
    '
    Me.lblShow_order_head.AutoSize = True
    Me.lblShow_order_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblShow_order_head.Location = New System.Drawing.Point(34, 12)
    Me.lblShow_order_head.Name = "lblShow_order_head"
    Me.lblShow_order_head.Size = New System.Drawing.Size(147, 24)
    Me.lblShow_order_head.TabIndex = 0
    Me.lblShow_order_head.Text = "Senaste ordrar"
    '
    'picTop
    '
    Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.picTop.BackColor = System.Drawing.Color.White
    Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
    Me.picTop.Location = New System.Drawing.Point(1, 1)
    Me.picTop.Name = "picTop"
    Me.picTop.Size = New System.Drawing.Size(1016, 35)
    Me.picTop.TabIndex = 76
    Me.picTop.TabStop = False
    '
    'frmShow_order
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1008, 661)
    Me.Controls.Add(Me.tabShow_order)
    Me.Controls.Add(Me.picTop)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmShow_order"
    Me.Text = "Senaste ordrar"
    Me.tabShow_order.ResumeLayout(False)
    Me.tabpShow_order.ResumeLayout(False)
    Me.gpbShow_order.ResumeLayout(False)
    CType(Me.dgvShow_order, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gpbShow_order_head.ResumeLayout(False)
    Me.gpbShow_order_head.PerformLayout()
    CType(Me.picShow_order, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents tabShow_order As System.Windows.Forms.TabControl
  Friend WithEvents tabpShow_order As System.Windows.Forms.TabPage
  Friend WithEvents gpbShow_order As System.Windows.Forms.GroupBox
  Friend WithEvents btnShow_order_cancel As System.Windows.Forms.Button
  Friend WithEvents dgvShow_order As System.Windows.Forms.DataGridView
  Friend WithEvents gpbShow_order_head As System.Windows.Forms.GroupBox
  Friend WithEvents picShow_order As System.Windows.Forms.PictureBox
  Friend WithEvents lblShow_order_head As System.Windows.Forms.Label
  Friend WithEvents picTop As System.Windows.Forms.PictureBox
  Friend WithEvents btnShow_order_report_scrap As System.Windows.Forms.Button
  Friend WithEvents btnShow_order_report_qty As System.Windows.Forms.Button
    Friend WithEvents btnShow_report_history As System.Windows.Forms.Button
End Class
