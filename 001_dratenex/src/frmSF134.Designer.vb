<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF134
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF134))
        Me.gpbScan_baseroll_header = New System.Windows.Forms.GroupBox()
        Me.pbSF134_header_picture = New System.Windows.Forms.PictureBox()
        Me.lblSF134_header = New System.Windows.Forms.Label()
        Me.gpbSF134_main_grid = New System.Windows.Forms.GroupBox()
        Me.btnSF134_next = New System.Windows.Forms.Button()
        Me.gpbScan_baseroll_header.SuspendLayout()
        CType(Me.pbSF134_header_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbScan_baseroll_header
        '
        Me.gpbScan_baseroll_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScan_baseroll_header.Controls.Add(Me.pbSF134_header_picture)
        Me.gpbScan_baseroll_header.Controls.Add(Me.lblSF134_header)
        Me.gpbScan_baseroll_header.Location = New System.Drawing.Point(12, 12)
        Me.gpbScan_baseroll_header.Name = "gpbScan_baseroll_header"
        Me.gpbScan_baseroll_header.Size = New System.Drawing.Size(1358, 56)
        Me.gpbScan_baseroll_header.TabIndex = 4
        Me.gpbScan_baseroll_header.TabStop = False
        '
        'pbSF134_header_picture
        '
        Me.pbSF134_header_picture.Image = CType(resources.GetObject("pbSF134_header_picture.Image"), System.Drawing.Image)
        Me.pbSF134_header_picture.Location = New System.Drawing.Point(4, 16)
        Me.pbSF134_header_picture.Name = "pbSF134_header_picture"
        Me.pbSF134_header_picture.Size = New System.Drawing.Size(35, 34)
        Me.pbSF134_header_picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSF134_header_picture.TabIndex = 2
        Me.pbSF134_header_picture.TabStop = False
        '
        'lblSF134_header
        '
        Me.lblSF134_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSF134_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblSF134_header.Location = New System.Drawing.Point(45, 16)
        Me.lblSF134_header.Name = "lblSF134_header"
        Me.lblSF134_header.Size = New System.Drawing.Size(1313, 35)
        Me.lblSF134_header.TabIndex = 1
        Me.lblSF134_header.Text = "Connect alarm to scrap"
        Me.lblSF134_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbSF134_main_grid
        '
        Me.gpbSF134_main_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSF134_main_grid.Location = New System.Drawing.Point(16, 74)
        Me.gpbSF134_main_grid.Name = "gpbSF134_main_grid"
        Me.gpbSF134_main_grid.Size = New System.Drawing.Size(1354, 455)
        Me.gpbSF134_main_grid.TabIndex = 199
        Me.gpbSF134_main_grid.TabStop = False
        '
        'btnSF134_next
        '
        Me.btnSF134_next.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF134_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF134_next.Location = New System.Drawing.Point(1206, 541)
        Me.btnSF134_next.Name = "btnSF134_next"
        Me.btnSF134_next.Size = New System.Drawing.Size(164, 53)
        Me.btnSF134_next.TabIndex = 200
        Me.btnSF134_next.Text = "Next"
        Me.btnSF134_next.UseVisualStyleBackColor = True
        '
        'frmSF134
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1382, 606)
        Me.Controls.Add(Me.btnSF134_next)
        Me.Controls.Add(Me.gpbSF134_main_grid)
        Me.Controls.Add(Me.gpbScan_baseroll_header)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF134"
        Me.Text = "frmSF134"
        Me.gpbScan_baseroll_header.ResumeLayout(False)
        CType(Me.pbSF134_header_picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbScan_baseroll_header As GroupBox
    Friend WithEvents pbSF134_header_picture As PictureBox
    Friend WithEvents lblSF134_header As Label
    Friend WithEvents gpbSF134_main_grid As GroupBox
    Friend WithEvents btnSF134_next As Button
End Class
