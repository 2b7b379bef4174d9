<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMelt_batch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMelt_batch))
        Me.tabMelt_batch_no = New System.Windows.Forms.TabControl()
        Me.tabpMelt_batch_no = New System.Windows.Forms.TabPage()
        Me.gpbMelt_batch = New System.Windows.Forms.GroupBox()
        Me.btnMelt_batch_choose = New System.Windows.Forms.Button()
        Me.btnMelt_batch_down = New System.Windows.Forms.Button()
        Me.btnMelt_batch_up = New System.Windows.Forms.Button()
        Me.lblMelt_batch = New System.Windows.Forms.Label()
        Me.lstMelt_batch = New System.Windows.Forms.ListBox()
        Me.btnMelt_batch_cancel = New System.Windows.Forms.Button()
        Me.gpbMelt_batch_head = New System.Windows.Forms.GroupBox()
        Me.picMelt_batch = New System.Windows.Forms.PictureBox()
        Me.lblMelt_batch_head = New System.Windows.Forms.Label()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.tabMelt_batch_no.SuspendLayout()
        Me.tabpMelt_batch_no.SuspendLayout()
        Me.gpbMelt_batch.SuspendLayout()
        Me.gpbMelt_batch_head.SuspendLayout()
        CType(Me.picMelt_batch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMelt_batch_no
        '
        Me.tabMelt_batch_no.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabMelt_batch_no.Controls.Add(Me.tabpMelt_batch_no)
        Me.tabMelt_batch_no.Location = New System.Drawing.Point(0, 13)
        Me.tabMelt_batch_no.Multiline = True
        Me.tabMelt_batch_no.Name = "tabMelt_batch_no"
        Me.tabMelt_batch_no.SelectedIndex = 0
        Me.tabMelt_batch_no.Size = New System.Drawing.Size(655, 684)
        Me.tabMelt_batch_no.TabIndex = 14
        Me.tabMelt_batch_no.TabStop = False
        '
        'tabpMelt_batch_no
        '
        Me.tabpMelt_batch_no.Controls.Add(Me.gpbMelt_batch)
        Me.tabpMelt_batch_no.Controls.Add(Me.gpbMelt_batch_head)
        Me.tabpMelt_batch_no.Location = New System.Drawing.Point(4, 22)
        Me.tabpMelt_batch_no.Name = "tabpMelt_batch_no"
        Me.tabpMelt_batch_no.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMelt_batch_no.Size = New System.Drawing.Size(647, 658)
        Me.tabpMelt_batch_no.TabIndex = 0
        Me.tabpMelt_batch_no.Text = "Melt batch no"
        Me.tabpMelt_batch_no.UseVisualStyleBackColor = True
        '
        'gpbMelt_batch
        '
        Me.gpbMelt_batch.BackColor = System.Drawing.Color.Transparent
        Me.gpbMelt_batch.Controls.Add(Me.btnMelt_batch_choose)
        Me.gpbMelt_batch.Controls.Add(Me.btnMelt_batch_down)
        Me.gpbMelt_batch.Controls.Add(Me.btnMelt_batch_up)
        Me.gpbMelt_batch.Controls.Add(Me.lblMelt_batch)
        Me.gpbMelt_batch.Controls.Add(Me.lstMelt_batch)
        Me.gpbMelt_batch.Controls.Add(Me.btnMelt_batch_cancel)
        Me.gpbMelt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMelt_batch.Location = New System.Drawing.Point(3, 45)
        Me.gpbMelt_batch.Name = "gpbMelt_batch"
        Me.gpbMelt_batch.Size = New System.Drawing.Size(635, 608)
        Me.gpbMelt_batch.TabIndex = 70
        Me.gpbMelt_batch.TabStop = False
        '
        'btnMelt_batch_choose
        '
        Me.btnMelt_batch_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMelt_batch_choose.Location = New System.Drawing.Point(476, 47)
        Me.btnMelt_batch_choose.Name = "btnMelt_batch_choose"
        Me.btnMelt_batch_choose.Size = New System.Drawing.Size(153, 63)
        Me.btnMelt_batch_choose.TabIndex = 115
        Me.btnMelt_batch_choose.Text = "Välj"
        Me.btnMelt_batch_choose.UseVisualStyleBackColor = True
        '
        'btnMelt_batch_down
        '
        Me.btnMelt_batch_down.Enabled = False
        Me.btnMelt_batch_down.Image = CType(resources.GetObject("btnMelt_batch_down.Image"), System.Drawing.Image)
        Me.btnMelt_batch_down.Location = New System.Drawing.Point(336, 549)
        Me.btnMelt_batch_down.Name = "btnMelt_batch_down"
        Me.btnMelt_batch_down.Size = New System.Drawing.Size(96, 48)
        Me.btnMelt_batch_down.TabIndex = 114
        '
        'btnMelt_batch_up
        '
        Me.btnMelt_batch_up.Image = CType(resources.GetObject("btnMelt_batch_up.Image"), System.Drawing.Image)
        Me.btnMelt_batch_up.Location = New System.Drawing.Point(336, 47)
        Me.btnMelt_batch_up.Name = "btnMelt_batch_up"
        Me.btnMelt_batch_up.Size = New System.Drawing.Size(96, 48)
        Me.btnMelt_batch_up.TabIndex = 113
        '
        'lblMelt_batch
        '
        Me.lblMelt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMelt_batch.Location = New System.Drawing.Point(6, 16)
        Me.lblMelt_batch.Name = "lblMelt_batch"
        Me.lblMelt_batch.Size = New System.Drawing.Size(416, 28)
        Me.lblMelt_batch.TabIndex = 111
        Me.lblMelt_batch.Text = "Välj smältbatch"
        '
        'lstMelt_batch
        '
        Me.lstMelt_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMelt_batch.ItemHeight = 42
        Me.lstMelt_batch.Location = New System.Drawing.Point(8, 47)
        Me.lstMelt_batch.Name = "lstMelt_batch"
        Me.lstMelt_batch.Size = New System.Drawing.Size(424, 550)
        Me.lstMelt_batch.TabIndex = 110
        '
        'btnMelt_batch_cancel
        '
        Me.btnMelt_batch_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMelt_batch_cancel.Location = New System.Drawing.Point(476, 534)
        Me.btnMelt_batch_cancel.Name = "btnMelt_batch_cancel"
        Me.btnMelt_batch_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnMelt_batch_cancel.TabIndex = 108
        Me.btnMelt_batch_cancel.Text = "Avbryt"
        Me.btnMelt_batch_cancel.UseVisualStyleBackColor = True
        '
        'gpbMelt_batch_head
        '
        Me.gpbMelt_batch_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMelt_batch_head.Controls.Add(Me.picMelt_batch)
        Me.gpbMelt_batch_head.Controls.Add(Me.lblMelt_batch_head)
        Me.gpbMelt_batch_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbMelt_batch_head.Name = "gpbMelt_batch_head"
        Me.gpbMelt_batch_head.Size = New System.Drawing.Size(635, 40)
        Me.gpbMelt_batch_head.TabIndex = 69
        Me.gpbMelt_batch_head.TabStop = False
        '
        'picMelt_batch
        '
        Me.picMelt_batch.Image = CType(resources.GetObject("picMelt_batch.Image"), System.Drawing.Image)
        Me.picMelt_batch.Location = New System.Drawing.Point(8, 8)
        Me.picMelt_batch.Name = "picMelt_batch"
        Me.picMelt_batch.Size = New System.Drawing.Size(32, 32)
        Me.picMelt_batch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMelt_batch.TabIndex = 1
        Me.picMelt_batch.TabStop = False
        '
        'lblMelt_batch_head
        '
        Me.lblMelt_batch_head.AutoSize = True
        Me.lblMelt_batch_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMelt_batch_head.Location = New System.Drawing.Point(34, 12)
        Me.lblMelt_batch_head.Name = "lblMelt_batch_head"
        Me.lblMelt_batch_head.Size = New System.Drawing.Size(112, 24)
        Me.lblMelt_batch_head.TabIndex = 0
        Me.lblMelt_batch_head.Text = "Smältbatch"
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1017, 35)
        Me.picTop.TabIndex = 76
        Me.picTop.TabStop = False
        '
        'frmMelt_batch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 705)
        Me.Controls.Add(Me.tabMelt_batch_no)
        Me.Controls.Add(Me.picTop)
        Me.Name = "frmMelt_batch"
        Me.Text = "Smältbatch"
        Me.tabMelt_batch_no.ResumeLayout(False)
        Me.tabpMelt_batch_no.ResumeLayout(False)
        Me.gpbMelt_batch.ResumeLayout(False)
        Me.gpbMelt_batch_head.ResumeLayout(False)
        Me.gpbMelt_batch_head.PerformLayout()
        CType(Me.picMelt_batch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMelt_batch_no As System.Windows.Forms.TabControl
    Friend WithEvents tabpMelt_batch_no As System.Windows.Forms.TabPage
    Friend WithEvents gpbMelt_batch As System.Windows.Forms.GroupBox
    Friend WithEvents btnMelt_batch_cancel As System.Windows.Forms.Button
    Friend WithEvents gpbMelt_batch_head As System.Windows.Forms.GroupBox
    Friend WithEvents picMelt_batch As System.Windows.Forms.PictureBox
    Friend WithEvents lblMelt_batch_head As System.Windows.Forms.Label
    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents lstMelt_batch As System.Windows.Forms.ListBox
    Friend WithEvents lblMelt_batch As System.Windows.Forms.Label
    Friend WithEvents btnMelt_batch_up As System.Windows.Forms.Button
    Friend WithEvents btnMelt_batch_down As System.Windows.Forms.Button
    Friend WithEvents btnMelt_batch_choose As System.Windows.Forms.Button
End Class
