<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucForm_header
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucForm_header))
        Me.tlpForm_bar = New System.Windows.Forms.TableLayoutPanel()
        Me.pbLogga = New System.Windows.Forms.PictureBox()
        Me.tlpForm_bar.SuspendLayout()
        CType(Me.pbLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpForm_bar
        '
        Me.tlpForm_bar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.tlpForm_bar.ColumnCount = 2
        Me.tlpForm_bar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpForm_bar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpForm_bar.Controls.Add(Me.pbLogga, 1, 0)
        Me.tlpForm_bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpForm_bar.Location = New System.Drawing.Point(0, 0)
        Me.tlpForm_bar.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpForm_bar.Name = "tlpForm_bar"
        Me.tlpForm_bar.RowCount = 1
        Me.tlpForm_bar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpForm_bar.Size = New System.Drawing.Size(953, 32)
        Me.tlpForm_bar.TabIndex = 0
        '
        'pbLogga
        '
        Me.pbLogga.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pbLogga.Image = CType(resources.GetObject("pbLogga.Image"), System.Drawing.Image)
        Me.pbLogga.Location = New System.Drawing.Point(918, 0)
        Me.pbLogga.Margin = New System.Windows.Forms.Padding(0)
        Me.pbLogga.Name = "pbLogga"
        Me.pbLogga.Size = New System.Drawing.Size(32, 32)
        Me.pbLogga.TabIndex = 0
        Me.pbLogga.TabStop = False
        '
        'ucForm_header
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpForm_bar)
        Me.Name = "ucForm_header"
        Me.Size = New System.Drawing.Size(953, 32)
        Me.tlpForm_bar.ResumeLayout(False)
        CType(Me.pbLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpForm_bar As TableLayoutPanel
    Friend WithEvents pbLogga As PictureBox
End Class
