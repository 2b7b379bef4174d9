<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelect_batch_to_use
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelect_batch_to_use))
        Me.btnFinished = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear_data = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMaterial_head = New System.Windows.Forms.GroupBox()
        Me.picMaterial = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.gpbSelect_batch = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChange_part = New DevExpress.XtraEditors.SimpleButton()
        Me.txtScanned_data = New System.Windows.Forms.TextBox()
        Me.tmrSF263 = New System.Windows.Forms.Timer(Me.components)
        Me.lblScan_order = New System.Windows.Forms.Label()
        Me.gpbMaterial_head.SuspendLayout()
        CType(Me.picMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFinished
        '
        Me.btnFinished.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFinished.Location = New System.Drawing.Point(1630, 666)
        Me.btnFinished.Name = "btnFinished"
        Me.btnFinished.Size = New System.Drawing.Size(107, 37)
        Me.btnFinished.TabIndex = 0
        Me.btnFinished.Text = "Finished"
        '
        'btnClear_data
        '
        Me.btnClear_data.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear_data.Location = New System.Drawing.Point(1449, 666)
        Me.btnClear_data.Name = "btnClear_data"
        Me.btnClear_data.Size = New System.Drawing.Size(107, 37)
        Me.btnClear_data.TabIndex = 1
        Me.btnClear_data.Text = "Clear data"
        '
        'gpbMaterial_head
        '
        Me.gpbMaterial_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMaterial_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMaterial_head.Controls.Add(Me.picMaterial)
        Me.gpbMaterial_head.Controls.Add(Me.lblHeader)
        Me.gpbMaterial_head.Location = New System.Drawing.Point(12, 12)
        Me.gpbMaterial_head.Name = "gpbMaterial_head"
        Me.gpbMaterial_head.Size = New System.Drawing.Size(1726, 40)
        Me.gpbMaterial_head.TabIndex = 102
        Me.gpbMaterial_head.TabStop = False
        '
        'picMaterial
        '
        Me.picMaterial.Image = CType(resources.GetObject("picMaterial.Image"), System.Drawing.Image)
        Me.picMaterial.Location = New System.Drawing.Point(8, 11)
        Me.picMaterial.Name = "picMaterial"
        Me.picMaterial.Size = New System.Drawing.Size(30, 25)
        Me.picMaterial.TabIndex = 1
        Me.picMaterial.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 12)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(188, 24)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Select batch to use"
        '
        'gpbSelect_batch
        '
        Me.gpbSelect_batch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSelect_batch.Location = New System.Drawing.Point(12, 62)
        Me.gpbSelect_batch.Name = "gpbSelect_batch"
        Me.gpbSelect_batch.Size = New System.Drawing.Size(1725, 592)
        Me.gpbSelect_batch.TabIndex = 103
        Me.gpbSelect_batch.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(1265, 666)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(107, 37)
        Me.btnCancel.TabIndex = 104
        Me.btnCancel.Text = "Cancel"
        '
        'btnChange_part
        '
        Me.btnChange_part.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnChange_part.Location = New System.Drawing.Point(12, 666)
        Me.btnChange_part.Name = "btnChange_part"
        Me.btnChange_part.Size = New System.Drawing.Size(107, 37)
        Me.btnChange_part.TabIndex = 105
        Me.btnChange_part.Text = "Change part"
        Me.btnChange_part.Visible = False
        '
        'txtScanned_data
        '
        Me.txtScanned_data.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtScanned_data.Location = New System.Drawing.Point(125, 681)
        Me.txtScanned_data.Name = "txtScanned_data"
        Me.txtScanned_data.Size = New System.Drawing.Size(1110, 21)
        Me.txtScanned_data.TabIndex = 106
        Me.txtScanned_data.Visible = False
        '
        'tmrSF263
        '
        Me.tmrSF263.Interval = 3000
        '
        'lblScan_order
        '
        Me.lblScan_order.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblScan_order.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScan_order.Location = New System.Drawing.Point(1241, 681)
        Me.lblScan_order.Name = "lblScan_order"
        Me.lblScan_order.Size = New System.Drawing.Size(18, 21)
        Me.lblScan_order.TabIndex = 107
        Me.lblScan_order.Text = " 0"
        Me.lblScan_order.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSelect_batch_to_use
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1749, 715)
        Me.Controls.Add(Me.lblScan_order)
        Me.Controls.Add(Me.txtScanned_data)
        Me.Controls.Add(Me.btnChange_part)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbSelect_batch)
        Me.Controls.Add(Me.gpbMaterial_head)
        Me.Controls.Add(Me.btnClear_data)
        Me.Controls.Add(Me.btnFinished)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSelect_batch_to_use.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelect_batch_to_use"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSelect_batch_to_use"
        Me.gpbMaterial_head.ResumeLayout(False)
        Me.gpbMaterial_head.PerformLayout()
        CType(Me.picMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnFinished As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear_data As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbMaterial_head As GroupBox
    Friend WithEvents picMaterial As PictureBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents gpbSelect_batch As GroupBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChange_part As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtScanned_data As TextBox
    Friend WithEvents tmrSF263 As Timer
    Friend WithEvents lblScan_order As Label
End Class
