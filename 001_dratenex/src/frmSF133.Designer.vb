<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF133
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF133))
        Me.gpbScan_baseroll_header = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblSF133_header = New System.Windows.Forms.Label()
        Me.btnSF133_cancel = New System.Windows.Forms.Button()
        Me.gpbSF133_main_grid = New System.Windows.Forms.GroupBox()
        Me.gpbScan_baseroll_header.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbScan_baseroll_header
        '
        Me.gpbScan_baseroll_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScan_baseroll_header.Controls.Add(Me.PictureBox1)
        Me.gpbScan_baseroll_header.Controls.Add(Me.lblSF133_header)
        Me.gpbScan_baseroll_header.Location = New System.Drawing.Point(3, 3)
        Me.gpbScan_baseroll_header.Name = "gpbScan_baseroll_header"
        Me.gpbScan_baseroll_header.Size = New System.Drawing.Size(990, 56)
        Me.gpbScan_baseroll_header.TabIndex = 3
        Me.gpbScan_baseroll_header.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'lblSF133_header
        '
        Me.lblSF133_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSF133_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblSF133_header.Location = New System.Drawing.Point(69, 16)
        Me.lblSF133_header.Name = "lblSF133_header"
        Me.lblSF133_header.Size = New System.Drawing.Size(921, 35)
        Me.lblSF133_header.TabIndex = 1
        Me.lblSF133_header.Text = "Acknowledge alarm"
        Me.lblSF133_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSF133_cancel
        '
        Me.btnSF133_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF133_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF133_cancel.Location = New System.Drawing.Point(829, 415)
        Me.btnSF133_cancel.Name = "btnSF133_cancel"
        Me.btnSF133_cancel.Size = New System.Drawing.Size(164, 53)
        Me.btnSF133_cancel.TabIndex = 197
        Me.btnSF133_cancel.Text = "Cancel"
        Me.btnSF133_cancel.UseVisualStyleBackColor = True
        '
        'gpbSF133_main_grid
        '
        Me.gpbSF133_main_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSF133_main_grid.Location = New System.Drawing.Point(3, 65)
        Me.gpbSF133_main_grid.Name = "gpbSF133_main_grid"
        Me.gpbSF133_main_grid.Size = New System.Drawing.Size(990, 344)
        Me.gpbSF133_main_grid.TabIndex = 198
        Me.gpbSF133_main_grid.TabStop = False
        '
        'frmSF133
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 480)
        Me.Controls.Add(Me.gpbSF133_main_grid)
        Me.Controls.Add(Me.btnSF133_cancel)
        Me.Controls.Add(Me.gpbScan_baseroll_header)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF133"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSF133"
        Me.gpbScan_baseroll_header.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbScan_baseroll_header As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSF133_header As System.Windows.Forms.Label
    Friend WithEvents btnSF133_cancel As System.Windows.Forms.Button
    Friend WithEvents gpbSF133_main_grid As System.Windows.Forms.GroupBox
End Class
