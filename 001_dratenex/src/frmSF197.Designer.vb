<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF197
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF197))
        Me.lblSF197_message = New DevExpress.XtraEditors.LabelControl()
        Me.btnSF197_end_order = New DevExpress.XtraEditors.SimpleButton()
        Me.tmrCheck_status = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCheck_status = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'lblSF197_message
        '
        Me.lblSF197_message.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblSF197_message.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF197_message.Appearance.Options.UseFont = True
        Me.lblSF197_message.Appearance.Options.UseTextOptions = True
        Me.lblSF197_message.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSF197_message.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSF197_message.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSF197_message.Location = New System.Drawing.Point(12, 12)
        Me.lblSF197_message.Name = "lblSF197_message"
        Me.lblSF197_message.Size = New System.Drawing.Size(516, 45)
        Me.lblSF197_message.TabIndex = 0
        Me.lblSF197_message.Text = "Awaiting line ..."
        '
        'btnSF197_end_order
        '
        Me.btnSF197_end_order.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.btnSF197_end_order.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF197_end_order.Appearance.Options.UseFont = True
        Me.btnSF197_end_order.Location = New System.Drawing.Point(12, 208)
        Me.btnSF197_end_order.Name = "btnSF197_end_order"
        Me.btnSF197_end_order.Size = New System.Drawing.Size(516, 49)
        Me.btnSF197_end_order.TabIndex = 1
        Me.btnSF197_end_order.Text = "End order"
        '
        'tmrCheck_status
        '
        Me.tmrCheck_status.Interval = 3000
        '
        'bgwCheck_status
        '
        '
        'frmSF197
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSF197_end_order)
        Me.Controls.Add(Me.lblSF197_message)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(556, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(556, 300)
        Me.Name = "frmSF197"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSF197"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblSF197_message As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSF197_end_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmrCheck_status As System.Windows.Forms.Timer
    Friend WithEvents bgwCheck_status As System.ComponentModel.BackgroundWorker
End Class
