<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF16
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF16))
        Me.tabSF9 = New System.Windows.Forms.TabControl()
        Me.tabpSF9 = New System.Windows.Forms.TabPage()
        Me.gpbSF9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSF_choose_alt2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSF_choose_alt1 = New System.Windows.Forms.Button()
        Me.btnSF_cancel = New System.Windows.Forms.Button()
        Me.gpbSF9_head = New System.Windows.Forms.GroupBox()
        Me.picLabel_types = New System.Windows.Forms.PictureBox()
        Me.lblSF9_head = New System.Windows.Forms.Label()
        Me.tabSF9.SuspendLayout()
        Me.tabpSF9.SuspendLayout()
        Me.gpbSF9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbSF9_head.SuspendLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabSF9
        '
        Me.tabSF9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabSF9.Controls.Add(Me.tabpSF9)
        Me.tabSF9.Location = New System.Drawing.Point(-5, 12)
        Me.tabSF9.Multiline = True
        Me.tabSF9.Name = "tabSF9"
        Me.tabSF9.SelectedIndex = 0
        Me.tabSF9.Size = New System.Drawing.Size(731, 617)
        Me.tabSF9.TabIndex = 79
        Me.tabSF9.TabStop = False
        '
        'tabpSF9
        '
        Me.tabpSF9.Controls.Add(Me.gpbSF9)
        Me.tabpSF9.Controls.Add(Me.gpbSF9_head)
        Me.tabpSF9.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF9.Name = "tabpSF9"
        Me.tabpSF9.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF9.Size = New System.Drawing.Size(723, 591)
        Me.tabpSF9.TabIndex = 0
        Me.tabpSF9.Text = "SF16"
        Me.tabpSF9.UseVisualStyleBackColor = True
        '
        'gpbSF9
        '
        Me.gpbSF9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbSF9.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF9.Controls.Add(Me.GroupBox2)
        Me.gpbSF9.Controls.Add(Me.GroupBox1)
        Me.gpbSF9.Controls.Add(Me.btnSF_cancel)
        Me.gpbSF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbSF9.Location = New System.Drawing.Point(3, 39)
        Me.gpbSF9.Name = "gpbSF9"
        Me.gpbSF9.Size = New System.Drawing.Size(712, 619)
        Me.gpbSF9.TabIndex = 70
        Me.gpbSF9.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btnSF_choose_alt2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(696, 209)
        Me.GroupBox2.TabIndex = 114
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Variant 2"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(433, 54)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "3 st 2000100 Retarderlagerhus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 st 2000101 Lagerhus standard"
        '
        'btnSF_choose_alt2
        '
        Me.btnSF_choose_alt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF_choose_alt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF_choose_alt2.Location = New System.Drawing.Point(537, 72)
        Me.btnSF_choose_alt2.Name = "btnSF_choose_alt2"
        Me.btnSF_choose_alt2.Size = New System.Drawing.Size(153, 63)
        Me.btnSF_choose_alt2.TabIndex = 112
        Me.btnSF_choose_alt2.Text = "Välj"
        Me.btnSF_choose_alt2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnSF_choose_alt1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(694, 209)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Variant 1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(433, 54)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "2 st 2000100  Retarderlagerhus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 st 2000101 Lagerhus standard"
        '
        'btnSF_choose_alt1
        '
        Me.btnSF_choose_alt1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF_choose_alt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF_choose_alt1.Location = New System.Drawing.Point(535, 72)
        Me.btnSF_choose_alt1.Name = "btnSF_choose_alt1"
        Me.btnSF_choose_alt1.Size = New System.Drawing.Size(153, 63)
        Me.btnSF_choose_alt1.TabIndex = 111
        Me.btnSF_choose_alt1.Text = "Välj"
        Me.btnSF_choose_alt1.UseVisualStyleBackColor = True
        '
        'btnSF_cancel
        '
        Me.btnSF_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF_cancel.Location = New System.Drawing.Point(543, 475)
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
        Me.gpbSF9_head.Controls.Add(Me.lblSF9_head)
        Me.gpbSF9_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbSF9_head.Name = "gpbSF9_head"
        Me.gpbSF9_head.Size = New System.Drawing.Size(712, 40)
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
        Me.lblSF9_head.Size = New System.Drawing.Size(221, 24)
        Me.lblSF9_head.TabIndex = 0
        Me.lblSF9_head.Text = "Välj produktionsvariant"
        '
        'frmSF16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 630)
        Me.Controls.Add(Me.tabSF9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(754, 648)
        Me.Name = "frmSF16"
        Me.Text = "Fensavo eTouch - SF16"
        Me.tabSF9.ResumeLayout(False)
        Me.tabpSF9.ResumeLayout(False)
        Me.gpbSF9.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbSF9_head.ResumeLayout(False)
        Me.gpbSF9_head.PerformLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabSF9 As System.Windows.Forms.TabControl
    Friend WithEvents tabpSF9 As System.Windows.Forms.TabPage
    Friend WithEvents gpbSF9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSF_choose_alt1 As System.Windows.Forms.Button
    Friend WithEvents btnSF_cancel As System.Windows.Forms.Button
    Friend WithEvents gpbSF9_head As System.Windows.Forms.GroupBox
    Friend WithEvents picLabel_types As System.Windows.Forms.PictureBox
    Friend WithEvents lblSF9_head As System.Windows.Forms.Label
    Friend WithEvents btnSF_choose_alt2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
