<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF9))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.tabSF9 = New System.Windows.Forms.TabControl()
        Me.tabpSF9 = New System.Windows.Forms.TabPage()
        Me.gpbSF9 = New System.Windows.Forms.GroupBox()
        Me.btnSF9_down = New System.Windows.Forms.Button()
        Me.btnSF9_up = New System.Windows.Forms.Button()
        Me.btnSF9_choose = New System.Windows.Forms.Button()
        Me.lblSF9 = New System.Windows.Forms.Label()
        Me.lstSF9 = New System.Windows.Forms.ListBox()
        Me.btnSF9_cancel = New System.Windows.Forms.Button()
        Me.gpbSF9_head = New System.Windows.Forms.GroupBox()
        Me.picLabel_types = New System.Windows.Forms.PictureBox()
        Me.lblSF9_head = New System.Windows.Forms.Label()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSF9.SuspendLayout()
        Me.tabpSF9.SuspendLayout()
        Me.gpbSF9.SuspendLayout()
        Me.gpbSF9_head.SuspendLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(700, 35)
        Me.picTop.TabIndex = 77
        Me.picTop.TabStop = False
        '
        'tabSF9
        '
        Me.tabSF9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSF9.Controls.Add(Me.tabpSF9)
        Me.tabSF9.Location = New System.Drawing.Point(0, 9)
        Me.tabSF9.Multiline = True
        Me.tabSF9.Name = "tabSF9"
        Me.tabSF9.SelectedIndex = 0
        Me.tabSF9.Size = New System.Drawing.Size(700, 696)
        Me.tabSF9.TabIndex = 78
        Me.tabSF9.TabStop = False
        '
        'tabpSF9
        '
        Me.tabpSF9.Controls.Add(Me.gpbSF9)
        Me.tabpSF9.Controls.Add(Me.gpbSF9_head)
        Me.tabpSF9.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF9.Name = "tabpSF9"
        Me.tabpSF9.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF9.Size = New System.Drawing.Size(692, 670)
        Me.tabpSF9.TabIndex = 0
        Me.tabpSF9.Text = "SF9"
        Me.tabpSF9.UseVisualStyleBackColor = True
        '
        'gpbSF9
        '
        Me.gpbSF9.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF9.Controls.Add(Me.btnSF9_down)
        Me.gpbSF9.Controls.Add(Me.btnSF9_up)
        Me.gpbSF9.Controls.Add(Me.btnSF9_choose)
        Me.gpbSF9.Controls.Add(Me.lblSF9)
        Me.gpbSF9.Controls.Add(Me.lstSF9)
        Me.gpbSF9.Controls.Add(Me.btnSF9_cancel)
        Me.gpbSF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbSF9.Location = New System.Drawing.Point(3, 39)
        Me.gpbSF9.Name = "gpbSF9"
        Me.gpbSF9.Size = New System.Drawing.Size(683, 619)
        Me.gpbSF9.TabIndex = 70
        Me.gpbSF9.TabStop = False
        '
        'btnSF9_down
        '
        Me.btnSF9_down.Enabled = True
        Me.btnSF9_down.Image = CType(resources.GetObject("btnSF9_down.Image"), System.Drawing.Image)
        Me.btnSF9_down.Location = New System.Drawing.Point(336, 558)
        Me.btnSF9_down.Name = "btnSF9_down"
        Me.btnSF9_down.Size = New System.Drawing.Size(96, 48)
        Me.btnSF9_down.TabIndex = 113
        '
        'btnSF9_up
        '
        Me.btnSF9_up.Image = CType(resources.GetObject("btnSF9_up.Image"), System.Drawing.Image)
        Me.btnSF9_up.Location = New System.Drawing.Point(336, 56)
        Me.btnSF9_up.Name = "btnSF9_up"
        Me.btnSF9_up.Size = New System.Drawing.Size(96, 48)
        Me.btnSF9_up.TabIndex = 112
        '
        'btnSF9_choose
        '
        Me.btnSF9_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF9_choose.Location = New System.Drawing.Point(520, 56)
        Me.btnSF9_choose.Name = "btnSF9_choose"
        Me.btnSF9_choose.Size = New System.Drawing.Size(153, 63)
        Me.btnSF9_choose.TabIndex = 111
        Me.btnSF9_choose.Text = "Välj"
        Me.btnSF9_choose.UseVisualStyleBackColor = True
        '
        'lblSF9
        '
        Me.lblSF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF9.Location = New System.Drawing.Point(6, 16)
        Me.lblSF9.Name = "lblSF9"
        Me.lblSF9.Size = New System.Drawing.Size(416, 28)
        Me.lblSF9.TabIndex = 110
        Me.lblSF9.Text = "Välj"
        '
        'lstSF9
        '
        Me.lstSF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSF9.ItemHeight = 42
        Me.lstSF9.Location = New System.Drawing.Point(8, 56)
        Me.lstSF9.Name = "lstSF9"
        Me.lstSF9.Size = New System.Drawing.Size(424, 550)
        Me.lstSF9.TabIndex = 109
        '
        'btnSF9_cancel
        '
        Me.btnSF9_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF9_cancel.Location = New System.Drawing.Point(520, 543)
        Me.btnSF9_cancel.Name = "btnSF9_cancel"
        Me.btnSF9_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnSF9_cancel.TabIndex = 108
        Me.btnSF9_cancel.Text = "Avbryt"
        Me.btnSF9_cancel.UseVisualStyleBackColor = True
        '
        'gpbSF9_head
        '
        Me.gpbSF9_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF9_head.Controls.Add(Me.picLabel_types)
        Me.gpbSF9_head.Controls.Add(Me.lblSF9_head)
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
        'lblSF9_head
        '
        Me.lblSF9_head.AutoSize = True
        Me.lblSF9_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF9_head.Location = New System.Drawing.Point(38, 12)
        Me.lblSF9_head.Name = "lblSF9_head"
        Me.lblSF9_head.Size = New System.Drawing.Size(170, 24)
        Me.lblSF9_head.TabIndex = 0
        Me.lblSF9_head.Text = "Specialfunction 9"
        '
        'frmSF9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 715)
        Me.Controls.Add(Me.tabSF9)
        Me.Controls.Add(Me.picTop)
        Me.Name = "frmSF9"
        Me.Text = "Special function 9"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSF9.ResumeLayout(False)
        Me.tabpSF9.ResumeLayout(False)
        Me.gpbSF9.ResumeLayout(False)
        Me.gpbSF9_head.ResumeLayout(False)
        Me.gpbSF9_head.PerformLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picTop As PictureBox
    Friend WithEvents tabSF9 As TabControl
    Friend WithEvents tabpSF9 As TabPage
    Friend WithEvents gpbSF9 As GroupBox
    Friend WithEvents btnSF9_down As Button
    Friend WithEvents btnSF9_up As Button
    Friend WithEvents btnSF9_choose As Button
    Friend WithEvents lblSF9 As Label
    Friend WithEvents lstSF9 As ListBox
    Friend WithEvents btnSF9_cancel As Button
    Friend WithEvents gpbSF9_head As GroupBox
    Friend WithEvents picLabel_types As PictureBox
    Friend WithEvents lblSF9_head As Label
End Class
