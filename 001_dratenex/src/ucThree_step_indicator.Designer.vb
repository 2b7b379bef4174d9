<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucThree_step_indicator
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.tlpMain_control = New System.Windows.Forms.TableLayoutPanel()
        Me.pbShown_picture = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.tlpMain_control.SuspendLayout()
        CType(Me.pbShown_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain_control
        '
        Me.tlpMain_control.ColumnCount = 1
        Me.tlpMain_control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain_control.Controls.Add(Me.pbShown_picture, 0, 1)
        Me.tlpMain_control.Controls.Add(Me.lblHeader, 0, 0)
        Me.tlpMain_control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain_control.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain_control.Name = "tlpMain_control"
        Me.tlpMain_control.RowCount = 2
        Me.tlpMain_control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain_control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain_control.Size = New System.Drawing.Size(375, 366)
        Me.tlpMain_control.TabIndex = 1
        '
        'pbShown_picture
        '
        Me.pbShown_picture.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbShown_picture.Location = New System.Drawing.Point(3, 53)
        Me.pbShown_picture.Name = "pbShown_picture"
        Me.pbShown_picture.Size = New System.Drawing.Size(369, 310)
        Me.pbShown_picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbShown_picture.TabIndex = 0
        Me.pbShown_picture.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.AllowHtmlString = True
        Me.lblHeader.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblHeader.Location = New System.Drawing.Point(3, 3)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(369, 44)
        Me.lblHeader.TabIndex = 1
        Me.lblHeader.Text = "Headertext"
        '
        'ucThree_step_indicator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain_control)
        Me.Name = "ucThree_step_indicator"
        Me.Size = New System.Drawing.Size(375, 366)
        Me.tlpMain_control.ResumeLayout(False)
        CType(Me.pbShown_picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pbShown_picture As PictureBox
    Friend WithEvents tlpMain_control As TableLayoutPanel
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
End Class
