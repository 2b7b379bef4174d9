<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterial_delivery_and_withdrawal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaterial_delivery_and_withdrawal))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.gcMaterial_delivery_material = New DevExpress.XtraEditors.GroupControl()
        Me.txtScrap_reason = New DevExpress.XtraEditors.TextEdit()
        Me.lblScrap_reason = New DevExpress.XtraEditors.LabelControl()
        Me.txtBatch_no = New DevExpress.XtraEditors.TextEdit()
        Me.lblBatch_no = New DevExpress.XtraEditors.LabelControl()
        Me.txtWarehouse_location = New DevExpress.XtraEditors.TextEdit()
        Me.lblWarehouse_location = New DevExpress.XtraEditors.LabelControl()
        Me.txtUnit = New DevExpress.XtraEditors.TextEdit()
        Me.lblUnit = New DevExpress.XtraEditors.LabelControl()
        Me.txtMaterial_qty = New DevExpress.XtraEditors.TextEdit()
        Me.lblMaterial_qty = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMaterial_delivery_material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMaterial_delivery_material.SuspendLayout()
        CType(Me.txtScrap_reason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatch_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarehouse_location.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaterial_qty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(564, 35)
        Me.picTop.TabIndex = 75
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(563, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 76
        Me.picLogga.TabStop = False
        '
        'gcMaterial_delivery_material
        '
        Me.gcMaterial_delivery_material.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMaterial_delivery_material.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.gcMaterial_delivery_material.AppearanceCaption.Options.UseFont = True
        Me.gcMaterial_delivery_material.Controls.Add(Me.txtScrap_reason)
        Me.gcMaterial_delivery_material.Controls.Add(Me.lblScrap_reason)
        Me.gcMaterial_delivery_material.Controls.Add(Me.txtBatch_no)
        Me.gcMaterial_delivery_material.Controls.Add(Me.lblBatch_no)
        Me.gcMaterial_delivery_material.Controls.Add(Me.txtWarehouse_location)
        Me.gcMaterial_delivery_material.Controls.Add(Me.lblWarehouse_location)
        Me.gcMaterial_delivery_material.Controls.Add(Me.txtUnit)
        Me.gcMaterial_delivery_material.Controls.Add(Me.lblUnit)
        Me.gcMaterial_delivery_material.Controls.Add(Me.txtMaterial_qty)
        Me.gcMaterial_delivery_material.Controls.Add(Me.lblMaterial_qty)
        Me.gcMaterial_delivery_material.Location = New System.Drawing.Point(0, 34)
        Me.gcMaterial_delivery_material.Name = "gcMaterial_delivery_material"
        Me.gcMaterial_delivery_material.Size = New System.Drawing.Size(715, 230)
        Me.gcMaterial_delivery_material.TabIndex = 77
        Me.gcMaterial_delivery_material.Text = "Material_delivery_and_withdrawal_header"
        '
        'txtScrap_reason
        '
        Me.txtScrap_reason.Location = New System.Drawing.Point(510, 68)
        Me.txtScrap_reason.Name = "txtScrap_reason"
        Me.txtScrap_reason.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtScrap_reason.Properties.Appearance.Options.UseFont = True
        Me.txtScrap_reason.Properties.ReadOnly = True
        Me.txtScrap_reason.Size = New System.Drawing.Size(191, 22)
        Me.txtScrap_reason.TabIndex = 9
        Me.txtScrap_reason.Visible = False
        '
        'lblScrap_reason
        '
        Me.lblScrap_reason.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblScrap_reason.Appearance.Options.UseFont = True
        Me.lblScrap_reason.Location = New System.Drawing.Point(343, 71)
        Me.lblScrap_reason.Name = "lblScrap_reason"
        Me.lblScrap_reason.Size = New System.Drawing.Size(82, 16)
        Me.lblScrap_reason.TabIndex = 8
        Me.lblScrap_reason.Text = "Scrapreason"
        Me.lblScrap_reason.Visible = False
        '
        'txtBatch_no
        '
        Me.txtBatch_no.Location = New System.Drawing.Point(155, 162)
        Me.txtBatch_no.Name = "txtBatch_no"
        Me.txtBatch_no.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtBatch_no.Properties.Appearance.Options.UseFont = True
        Me.txtBatch_no.Size = New System.Drawing.Size(163, 22)
        Me.txtBatch_no.TabIndex = 7
        '
        'lblBatch_no
        '
        Me.lblBatch_no.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblBatch_no.Appearance.Options.UseFont = True
        Me.lblBatch_no.Location = New System.Drawing.Point(12, 165)
        Me.lblBatch_no.Name = "lblBatch_no"
        Me.lblBatch_no.Size = New System.Drawing.Size(61, 16)
        Me.lblBatch_no.TabIndex = 6
        Me.lblBatch_no.Text = "Batch no."
        '
        'txtWarehouse_location
        '
        Me.txtWarehouse_location.Location = New System.Drawing.Point(155, 130)
        Me.txtWarehouse_location.Name = "txtWarehouse_location"
        Me.txtWarehouse_location.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtWarehouse_location.Properties.Appearance.Options.UseFont = True
        Me.txtWarehouse_location.Size = New System.Drawing.Size(163, 22)
        Me.txtWarehouse_location.TabIndex = 5
        '
        'lblWarehouse_location
        '
        Me.lblWarehouse_location.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblWarehouse_location.Appearance.Options.UseFont = True
        Me.lblWarehouse_location.Location = New System.Drawing.Point(12, 133)
        Me.lblWarehouse_location.Name = "lblWarehouse_location"
        Me.lblWarehouse_location.Size = New System.Drawing.Size(129, 16)
        Me.lblWarehouse_location.TabIndex = 4
        Me.lblWarehouse_location.Text = "Warehouse location"
        '
        'txtUnit
        '
        Me.txtUnit.Enabled = False
        Me.txtUnit.Location = New System.Drawing.Point(155, 99)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtUnit.Properties.Appearance.Options.UseFont = True
        Me.txtUnit.Size = New System.Drawing.Size(163, 22)
        Me.txtUnit.TabIndex = 3
        '
        'lblUnit
        '
        Me.lblUnit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblUnit.Appearance.Options.UseFont = True
        Me.lblUnit.Location = New System.Drawing.Point(12, 102)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(25, 16)
        Me.lblUnit.TabIndex = 2
        Me.lblUnit.Text = "Unit"
        '
        'txtMaterial_qty
        '
        Me.txtMaterial_qty.Location = New System.Drawing.Point(155, 68)
        Me.txtMaterial_qty.Name = "txtMaterial_qty"
        Me.txtMaterial_qty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtMaterial_qty.Properties.Appearance.Options.UseFont = True
        Me.txtMaterial_qty.Size = New System.Drawing.Size(163, 22)
        Me.txtMaterial_qty.TabIndex = 1
        '
        'lblMaterial_qty
        '
        Me.lblMaterial_qty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblMaterial_qty.Appearance.Options.UseFont = True
        Me.lblMaterial_qty.Location = New System.Drawing.Point(12, 71)
        Me.lblMaterial_qty.Name = "lblMaterial_qty"
        Me.lblMaterial_qty.Size = New System.Drawing.Size(83, 16)
        Me.lblMaterial_qty.TabIndex = 0
        Me.lblMaterial_qty.Text = "Material qty."
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(545, 270)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(156, 30)
        Me.btnSave.TabIndex = 78
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(12, 270)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(156, 30)
        Me.btnCancel.TabIndex = 79
        Me.btnCancel.Text = "Cancel"
        '
        'frmMaterial_delivery_and_withdrawal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 309)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gcMaterial_delivery_material)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaterial_delivery_and_withdrawal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMaterial_delivery_and_withdrawal"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMaterial_delivery_material, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMaterial_delivery_material.ResumeLayout(False)
        Me.gcMaterial_delivery_material.PerformLayout()
        CType(Me.txtScrap_reason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatch_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarehouse_location.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaterial_qty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents gcMaterial_delivery_material As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblMaterial_qty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBatch_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBatch_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWarehouse_location As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblWarehouse_location As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUnit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMaterial_qty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtScrap_reason As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblScrap_reason As DevExpress.XtraEditors.LabelControl
End Class
