<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDashboard_own_value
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
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.lblValue = New DevExpress.XtraEditors.LabelControl()
        Me.scSplit_container = New System.Windows.Forms.SplitContainer()
        CType(Me.scSplit_container, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplit_container.Panel1.SuspendLayout()
        Me.scSplit_container.Panel2.SuspendLayout()
        Me.scSplit_container.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Location = New System.Drawing.Point(3, 3)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(61, 23)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'lblValue
        '
        Me.lblValue.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblValue.Appearance.Font = New System.Drawing.Font("Tahoma", 40.0!)
        Me.lblValue.Appearance.Options.UseBackColor = True
        Me.lblValue.Appearance.Options.UseFont = True
        Me.lblValue.Appearance.Options.UseTextOptions = True
        Me.lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblValue.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue.Location = New System.Drawing.Point(0, 0)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(180, 74)
        Me.lblValue.TabIndex = 1
        Me.lblValue.Text = "Value"
        '
        'scSplit_container
        '
        Me.scSplit_container.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scSplit_container.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.scSplit_container.Location = New System.Drawing.Point(5, 5)
        Me.scSplit_container.Name = "scSplit_container"
        Me.scSplit_container.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scSplit_container.Panel1
        '
        Me.scSplit_container.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.scSplit_container.Panel1.Controls.Add(Me.lblHeader)
        Me.scSplit_container.Panel1MinSize = 0
        '
        'scSplit_container.Panel2
        '
        Me.scSplit_container.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.scSplit_container.Panel2.Controls.Add(Me.lblValue)
        Me.scSplit_container.Panel2MinSize = 0
        Me.scSplit_container.Size = New System.Drawing.Size(180, 110)
        Me.scSplit_container.SplitterDistance = 32
        Me.scSplit_container.TabIndex = 2
        '
        'ucDashboard_own_value
        '
        Me.Appearance.BackColor = System.Drawing.Color.Black
        Me.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.scSplit_container)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ucDashboard_own_value"
        Me.Size = New System.Drawing.Size(190, 120)
        Me.scSplit_container.Panel1.ResumeLayout(False)
        Me.scSplit_container.Panel1.PerformLayout()
        Me.scSplit_container.Panel2.ResumeLayout(False)
        CType(Me.scSplit_container, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplit_container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents scSplit_container As SplitContainer
End Class
