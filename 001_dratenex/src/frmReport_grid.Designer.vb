<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport_grid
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport_grid))
        Me.gpbReport_grid_head = New System.Windows.Forms.GroupBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.lblReport_grid = New System.Windows.Forms.Label()
        Me.dgvReport_grid = New System.Windows.Forms.DataGridView()
        Me.gpbReport_grid = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.gpbReport_grid_head.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvReport_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbReport_grid.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbReport_grid_head
        '
        Me.gpbReport_grid_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReport_grid_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbReport_grid_head.Controls.Add(Me.PictureBox13)
        Me.gpbReport_grid_head.Controls.Add(Me.lblReport_grid)
        Me.gpbReport_grid_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbReport_grid_head.Name = "gpbReport_grid_head"
        Me.gpbReport_grid_head.Size = New System.Drawing.Size(862, 35)
        Me.gpbReport_grid_head.TabIndex = 81
        Me.gpbReport_grid_head.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox13.TabIndex = 1
        Me.PictureBox13.TabStop = False
        '
        'lblReport_grid
        '
        Me.lblReport_grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_grid.Location = New System.Drawing.Point(34, 10)
        Me.lblReport_grid.Name = "lblReport_grid"
        Me.lblReport_grid.Size = New System.Drawing.Size(488, 20)
        Me.lblReport_grid.TabIndex = 0
        Me.lblReport_grid.Text = "Reports - Grid"
        '
        'dgvReport_grid
        '
        Me.dgvReport_grid.AllowUserToAddRows = False
        Me.dgvReport_grid.AllowUserToDeleteRows = False
        Me.dgvReport_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvReport_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReport_grid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvReport_grid.Location = New System.Drawing.Point(8, 17)
        Me.dgvReport_grid.Name = "dgvReport_grid"
        Me.dgvReport_grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvReport_grid.Size = New System.Drawing.Size(847, 539)
        Me.dgvReport_grid.TabIndex = 169
        Me.dgvReport_grid.TabStop = False
        '
        'gpbReport_grid
        '
        Me.gpbReport_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbReport_grid.BackColor = System.Drawing.Color.Transparent
        Me.gpbReport_grid.Controls.Add(Me.dgvReport_grid)
        Me.gpbReport_grid.Location = New System.Drawing.Point(1, 42)
        Me.gpbReport_grid.Name = "gpbReport_grid"
        Me.gpbReport_grid.Size = New System.Drawing.Size(862, 564)
        Me.gpbReport_grid.TabIndex = 170
        Me.gpbReport_grid.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(773, 612)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 213
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(634, 612)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(90, 25)
        Me.btnOk.TabIndex = 214
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmReport_grid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 644)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbReport_grid)
        Me.Controls.Add(Me.gpbReport_grid_head)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReport_grid"
        Me.Text = "Report"
        Me.gpbReport_grid_head.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvReport_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbReport_grid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbReport_grid_head As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblReport_grid As System.Windows.Forms.Label
    Friend WithEvents dgvReport_grid As System.Windows.Forms.DataGridView
    Friend WithEvents gpbReport_grid As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
