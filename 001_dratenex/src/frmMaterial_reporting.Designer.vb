<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterial_reporting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaterial_reporting))
        Me.lblWarehouse_location = New System.Windows.Forms.Label()
        Me.lblBatch_no = New System.Windows.Forms.Label()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.btnMaterial_reporting_warehouse_location = New System.Windows.Forms.Button()
        Me.btnMaterial_reporting_batch_no = New System.Windows.Forms.Button()
        Me.btnMaterial_reporting_qty = New System.Windows.Forms.Button()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.gpbMaterial_reporting_head = New System.Windows.Forms.GroupBox()
        Me.picMaterial = New System.Windows.Forms.PictureBox()
        Me.lblMaterial_reporting_head = New System.Windows.Forms.Label()
        Me.txtWarehouse_location = New System.Windows.Forms.TextBox()
        Me.txtBatch_no = New System.Windows.Forms.TextBox()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtMaterial_reporting_scrap_reason = New System.Windows.Forms.TextBox()
        Me.btnMaterial_reporting_scrap_reason = New System.Windows.Forms.Button()
        Me.lblMaterial_reporting_scrap_reason = New System.Windows.Forms.Label()
        Me.picWarehouse_user_defined = New System.Windows.Forms.PictureBox()
        Me.gpbMaterial_reporting_head.SuspendLayout()
        CType(Me.picMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWarehouse_user_defined, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblWarehouse_location
        '
        Me.lblWarehouse_location.AutoSize = True
        Me.lblWarehouse_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblWarehouse_location.Location = New System.Drawing.Point(53, 228)
        Me.lblWarehouse_location.Name = "lblWarehouse_location"
        Me.lblWarehouse_location.Size = New System.Drawing.Size(106, 24)
        Me.lblWarehouse_location.TabIndex = 0
        Me.lblWarehouse_location.Text = "Lagerplats"
        '
        'lblBatch_no
        '
        Me.lblBatch_no.AutoSize = True
        Me.lblBatch_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblBatch_no.Location = New System.Drawing.Point(53, 267)
        Me.lblBatch_no.Name = "lblBatch_no"
        Me.lblBatch_no.Size = New System.Drawing.Size(139, 24)
        Me.lblBatch_no.TabIndex = 1
        Me.lblBatch_no.Text = "Batchnummer"
        '
        'lblQty
        '
        Me.lblQty.AutoSize = True
        Me.lblQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblQty.Location = New System.Drawing.Point(53, 308)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(57, 24)
        Me.lblQty.TabIndex = 2
        Me.lblQty.Text = "Antal"
        '
        'btnMaterial_reporting_warehouse_location
        '
        Me.btnMaterial_reporting_warehouse_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMaterial_reporting_warehouse_location.Image = CType(resources.GetObject("btnMaterial_reporting_warehouse_location.Image"), System.Drawing.Image)
        Me.btnMaterial_reporting_warehouse_location.Location = New System.Drawing.Point(12, 224)
        Me.btnMaterial_reporting_warehouse_location.Name = "btnMaterial_reporting_warehouse_location"
        Me.btnMaterial_reporting_warehouse_location.Size = New System.Drawing.Size(35, 35)
        Me.btnMaterial_reporting_warehouse_location.TabIndex = 246
        Me.btnMaterial_reporting_warehouse_location.Text = "?"
        Me.btnMaterial_reporting_warehouse_location.UseVisualStyleBackColor = True
        '
        'btnMaterial_reporting_batch_no
        '
        Me.btnMaterial_reporting_batch_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMaterial_reporting_batch_no.Image = CType(resources.GetObject("btnMaterial_reporting_batch_no.Image"), System.Drawing.Image)
        Me.btnMaterial_reporting_batch_no.Location = New System.Drawing.Point(12, 263)
        Me.btnMaterial_reporting_batch_no.Name = "btnMaterial_reporting_batch_no"
        Me.btnMaterial_reporting_batch_no.Size = New System.Drawing.Size(35, 35)
        Me.btnMaterial_reporting_batch_no.TabIndex = 247
        Me.btnMaterial_reporting_batch_no.Text = "?"
        Me.btnMaterial_reporting_batch_no.UseVisualStyleBackColor = True
        '
        'btnMaterial_reporting_qty
        '
        Me.btnMaterial_reporting_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMaterial_reporting_qty.Image = CType(resources.GetObject("btnMaterial_reporting_qty.Image"), System.Drawing.Image)
        Me.btnMaterial_reporting_qty.Location = New System.Drawing.Point(12, 304)
        Me.btnMaterial_reporting_qty.Name = "btnMaterial_reporting_qty"
        Me.btnMaterial_reporting_qty.Size = New System.Drawing.Size(35, 35)
        Me.btnMaterial_reporting_qty.TabIndex = 248
        Me.btnMaterial_reporting_qty.Text = "?"
        Me.btnMaterial_reporting_qty.UseVisualStyleBackColor = True
        '
        'txtInfo
        '
        Me.txtInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtInfo.Location = New System.Drawing.Point(14, 63)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(515, 143)
        Me.txtInfo.TabIndex = 249
        '
        'gpbMaterial_reporting_head
        '
        Me.gpbMaterial_reporting_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMaterial_reporting_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMaterial_reporting_head.Controls.Add(Me.picMaterial)
        Me.gpbMaterial_reporting_head.Controls.Add(Me.lblMaterial_reporting_head)
        Me.gpbMaterial_reporting_head.Location = New System.Drawing.Point(10, 10)
        Me.gpbMaterial_reporting_head.Name = "gpbMaterial_reporting_head"
        Me.gpbMaterial_reporting_head.Size = New System.Drawing.Size(517, 40)
        Me.gpbMaterial_reporting_head.TabIndex = 250
        Me.gpbMaterial_reporting_head.TabStop = False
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
        'lblMaterial_reporting_head
        '
        Me.lblMaterial_reporting_head.AutoSize = True
        Me.lblMaterial_reporting_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaterial_reporting_head.Location = New System.Drawing.Point(34, 12)
        Me.lblMaterial_reporting_head.Name = "lblMaterial_reporting_head"
        Me.lblMaterial_reporting_head.Size = New System.Drawing.Size(197, 24)
        Me.lblMaterial_reporting_head.TabIndex = 0
        Me.lblMaterial_reporting_head.Text = "Materialrapportering"
        '
        'txtWarehouse_location
        '
        Me.txtWarehouse_location.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWarehouse_location.Enabled = False
        Me.txtWarehouse_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtWarehouse_location.Location = New System.Drawing.Point(235, 225)
        Me.txtWarehouse_location.Name = "txtWarehouse_location"
        Me.txtWarehouse_location.Size = New System.Drawing.Size(260, 29)
        Me.txtWarehouse_location.TabIndex = 251
        '
        'txtBatch_no
        '
        Me.txtBatch_no.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBatch_no.Enabled = False
        Me.txtBatch_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtBatch_no.Location = New System.Drawing.Point(235, 264)
        Me.txtBatch_no.Name = "txtBatch_no"
        Me.txtBatch_no.Size = New System.Drawing.Size(294, 29)
        Me.txtBatch_no.TabIndex = 252
        '
        'txtQty
        '
        Me.txtQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQty.Enabled = False
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtQty.Location = New System.Drawing.Point(235, 305)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(294, 29)
        Me.txtQty.TabIndex = 253
        '
        'btnReport
        '
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnReport.Location = New System.Drawing.Point(10, 462)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(215, 40)
        Me.btnReport.TabIndex = 254
        Me.btnReport.Text = "Rapportera antal"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(370, 462)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(157, 40)
        Me.btnCancel.TabIndex = 255
        Me.btnCancel.Text = "Avbryt"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtMaterial_reporting_scrap_reason
        '
        Me.txtMaterial_reporting_scrap_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMaterial_reporting_scrap_reason.Enabled = False
        Me.txtMaterial_reporting_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMaterial_reporting_scrap_reason.Location = New System.Drawing.Point(235, 346)
        Me.txtMaterial_reporting_scrap_reason.Name = "txtMaterial_reporting_scrap_reason"
        Me.txtMaterial_reporting_scrap_reason.Size = New System.Drawing.Size(294, 29)
        Me.txtMaterial_reporting_scrap_reason.TabIndex = 258
        '
        'btnMaterial_reporting_scrap_reason
        '
        Me.btnMaterial_reporting_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMaterial_reporting_scrap_reason.Image = CType(resources.GetObject("btnMaterial_reporting_scrap_reason.Image"), System.Drawing.Image)
        Me.btnMaterial_reporting_scrap_reason.Location = New System.Drawing.Point(12, 345)
        Me.btnMaterial_reporting_scrap_reason.Name = "btnMaterial_reporting_scrap_reason"
        Me.btnMaterial_reporting_scrap_reason.Size = New System.Drawing.Size(35, 35)
        Me.btnMaterial_reporting_scrap_reason.TabIndex = 257
        Me.btnMaterial_reporting_scrap_reason.Text = "?"
        Me.btnMaterial_reporting_scrap_reason.UseVisualStyleBackColor = True
        '
        'lblMaterial_reporting_scrap_reason
        '
        Me.lblMaterial_reporting_scrap_reason.AutoSize = True
        Me.lblMaterial_reporting_scrap_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaterial_reporting_scrap_reason.Location = New System.Drawing.Point(53, 349)
        Me.lblMaterial_reporting_scrap_reason.Name = "lblMaterial_reporting_scrap_reason"
        Me.lblMaterial_reporting_scrap_reason.Size = New System.Drawing.Size(159, 24)
        Me.lblMaterial_reporting_scrap_reason.TabIndex = 256
        Me.lblMaterial_reporting_scrap_reason.Text = "Kassationsorsak"
        '
        'picWarehouse_user_defined
        '
        Me.picWarehouse_user_defined.Image = CType(resources.GetObject("picWarehouse_user_defined.Image"), System.Drawing.Image)
        Me.picWarehouse_user_defined.Location = New System.Drawing.Point(501, 225)
        Me.picWarehouse_user_defined.Name = "picWarehouse_user_defined"
        Me.picWarehouse_user_defined.Size = New System.Drawing.Size(28, 28)
        Me.picWarehouse_user_defined.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWarehouse_user_defined.TabIndex = 259
        Me.picWarehouse_user_defined.TabStop = False
        '
        'frmMaterial_reporting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 519)
        Me.Controls.Add(Me.picWarehouse_user_defined)
        Me.Controls.Add(Me.txtMaterial_reporting_scrap_reason)
        Me.Controls.Add(Me.btnMaterial_reporting_scrap_reason)
        Me.Controls.Add(Me.lblMaterial_reporting_scrap_reason)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtBatch_no)
        Me.Controls.Add(Me.txtWarehouse_location)
        Me.Controls.Add(Me.gpbMaterial_reporting_head)
        Me.Controls.Add(Me.txtInfo)
        Me.Controls.Add(Me.btnMaterial_reporting_qty)
        Me.Controls.Add(Me.btnMaterial_reporting_batch_no)
        Me.Controls.Add(Me.btnMaterial_reporting_warehouse_location)
        Me.Controls.Add(Me.lblQty)
        Me.Controls.Add(Me.lblBatch_no)
        Me.Controls.Add(Me.lblWarehouse_location)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaterial_reporting"
        Me.Text = "frmMaterial_reporting"
        Me.gpbMaterial_reporting_head.ResumeLayout(False)
        Me.gpbMaterial_reporting_head.PerformLayout()
        CType(Me.picMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWarehouse_user_defined, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblWarehouse_location As Label
    Friend WithEvents lblBatch_no As Label
    Friend WithEvents lblQty As Label
    Friend WithEvents btnMaterial_reporting_warehouse_location As Button
    Friend WithEvents btnMaterial_reporting_batch_no As Button
    Friend WithEvents btnMaterial_reporting_qty As Button
    Friend WithEvents txtInfo As TextBox
    Friend WithEvents gpbMaterial_reporting_head As GroupBox
    Friend WithEvents picMaterial As PictureBox
    Friend WithEvents lblMaterial_reporting_head As Label
    Friend WithEvents txtWarehouse_location As TextBox
    Friend WithEvents txtBatch_no As TextBox
    Friend WithEvents txtQty As TextBox
    Friend WithEvents btnReport As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents txtMaterial_reporting_scrap_reason As TextBox
    Friend WithEvents btnMaterial_reporting_scrap_reason As Button
    Friend WithEvents lblMaterial_reporting_scrap_reason As Label
    Friend WithEvents picWarehouse_user_defined As PictureBox
End Class
