<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF203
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF203))
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAbort = New DevExpress.XtraEditors.SimpleButton()
        Me.lblWO_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartnumber_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_qty_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblGood_qty_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap_qty = New DevExpress.XtraEditors.LabelControl()
        Me.lblDiff_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblQuestion = New DevExpress.XtraEditors.LabelControl()
        Me.lblDiff_qty_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblScrap_qty_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblGood_qty_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlan_qty_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartnumber_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblWo_value = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Location = New System.Drawing.Point(309, 248)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(175, 52)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnAbort
        '
        Me.btnAbort.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnAbort.Appearance.Options.UseFont = True
        Me.btnAbort.Location = New System.Drawing.Point(12, 248)
        Me.btnAbort.Name = "btnAbort"
        Me.btnAbort.Size = New System.Drawing.Size(175, 52)
        Me.btnAbort.TabIndex = 1
        Me.btnAbort.Text = "Abort"
        '
        'lblWO_header
        '
        Me.lblWO_header.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWO_header.Appearance.Options.UseFont = True
        Me.lblWO_header.Location = New System.Drawing.Point(40, 41)
        Me.lblWO_header.Name = "lblWO_header"
        Me.lblWO_header.Size = New System.Drawing.Size(87, 19)
        Me.lblWO_header.TabIndex = 2
        Me.lblWO_header.Text = "Workorder"
        '
        'lblPartnumber_header
        '
        Me.lblPartnumber_header.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartnumber_header.Appearance.Options.UseFont = True
        Me.lblPartnumber_header.Location = New System.Drawing.Point(40, 60)
        Me.lblPartnumber_header.Name = "lblPartnumber_header"
        Me.lblPartnumber_header.Size = New System.Drawing.Size(97, 19)
        Me.lblPartnumber_header.TabIndex = 3
        Me.lblPartnumber_header.Text = "Partnumber"
        '
        'lblPlanned_qty_header
        '
        Me.lblPlanned_qty_header.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_qty_header.Appearance.Options.UseFont = True
        Me.lblPlanned_qty_header.Location = New System.Drawing.Point(40, 79)
        Me.lblPlanned_qty_header.Name = "lblPlanned_qty_header"
        Me.lblPlanned_qty_header.Size = New System.Drawing.Size(77, 19)
        Me.lblPlanned_qty_header.TabIndex = 4
        Me.lblPlanned_qty_header.Text = "Plan. qty."
        '
        'lblGood_qty_header
        '
        Me.lblGood_qty_header.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGood_qty_header.Appearance.Options.UseFont = True
        Me.lblGood_qty_header.Location = New System.Drawing.Point(40, 98)
        Me.lblGood_qty_header.Name = "lblGood_qty_header"
        Me.lblGood_qty_header.Size = New System.Drawing.Size(78, 19)
        Me.lblGood_qty_header.TabIndex = 5
        Me.lblGood_qty_header.Text = "Good qty."
        '
        'lblScrap_qty
        '
        Me.lblScrap_qty.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_qty.Appearance.Options.UseFont = True
        Me.lblScrap_qty.Location = New System.Drawing.Point(40, 117)
        Me.lblScrap_qty.Name = "lblScrap_qty"
        Me.lblScrap_qty.Size = New System.Drawing.Size(81, 19)
        Me.lblScrap_qty.TabIndex = 6
        Me.lblScrap_qty.Text = "Scrap qty."
        '
        'lblDiff_header
        '
        Me.lblDiff_header.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiff_header.Appearance.Options.UseFont = True
        Me.lblDiff_header.Location = New System.Drawing.Point(40, 136)
        Me.lblDiff_header.Name = "lblDiff_header"
        Me.lblDiff_header.Size = New System.Drawing.Size(70, 19)
        Me.lblDiff_header.TabIndex = 8
        Me.lblDiff_header.Text = "Diff. qty."
        '
        'lblQuestion
        '
        Me.lblQuestion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.Appearance.Options.UseFont = True
        Me.lblQuestion.Appearance.Options.UseTextOptions = True
        Me.lblQuestion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblQuestion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblQuestion.Location = New System.Drawing.Point(12, 200)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(472, 19)
        Me.lblQuestion.TabIndex = 9
        Me.lblQuestion.Text = "Is this correct?"
        '
        'lblDiff_qty_value
        '
        Me.lblDiff_qty_value.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiff_qty_value.Appearance.Options.UseFont = True
        Me.lblDiff_qty_value.Location = New System.Drawing.Point(272, 136)
        Me.lblDiff_qty_value.Name = "lblDiff_qty_value"
        Me.lblDiff_qty_value.Size = New System.Drawing.Size(10, 19)
        Me.lblDiff_qty_value.TabIndex = 15
        Me.lblDiff_qty_value.Text = "0"
        '
        'lblScrap_qty_value
        '
        Me.lblScrap_qty_value.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_qty_value.Appearance.Options.UseFont = True
        Me.lblScrap_qty_value.Location = New System.Drawing.Point(272, 117)
        Me.lblScrap_qty_value.Name = "lblScrap_qty_value"
        Me.lblScrap_qty_value.Size = New System.Drawing.Size(10, 19)
        Me.lblScrap_qty_value.TabIndex = 14
        Me.lblScrap_qty_value.Text = "0"
        '
        'lblGood_qty_value
        '
        Me.lblGood_qty_value.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGood_qty_value.Appearance.Options.UseFont = True
        Me.lblGood_qty_value.Location = New System.Drawing.Point(272, 98)
        Me.lblGood_qty_value.Name = "lblGood_qty_value"
        Me.lblGood_qty_value.Size = New System.Drawing.Size(10, 19)
        Me.lblGood_qty_value.TabIndex = 13
        Me.lblGood_qty_value.Text = "0"
        '
        'lblPlan_qty_value
        '
        Me.lblPlan_qty_value.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlan_qty_value.Appearance.Options.UseFont = True
        Me.lblPlan_qty_value.Location = New System.Drawing.Point(272, 79)
        Me.lblPlan_qty_value.Name = "lblPlan_qty_value"
        Me.lblPlan_qty_value.Size = New System.Drawing.Size(10, 19)
        Me.lblPlan_qty_value.TabIndex = 12
        Me.lblPlan_qty_value.Text = "0"
        '
        'lblPartnumber_value
        '
        Me.lblPartnumber_value.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartnumber_value.Appearance.Options.UseFont = True
        Me.lblPartnumber_value.Location = New System.Drawing.Point(272, 60)
        Me.lblPartnumber_value.Name = "lblPartnumber_value"
        Me.lblPartnumber_value.Size = New System.Drawing.Size(0, 19)
        Me.lblPartnumber_value.TabIndex = 11
        '
        'lblWo_value
        '
        Me.lblWo_value.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWo_value.Appearance.Options.UseFont = True
        Me.lblWo_value.Location = New System.Drawing.Point(272, 41)
        Me.lblWo_value.Name = "lblWo_value"
        Me.lblWo_value.Size = New System.Drawing.Size(0, 19)
        Me.lblWo_value.TabIndex = 10
        '
        'frmSF203
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblDiff_qty_value)
        Me.Controls.Add(Me.lblScrap_qty_value)
        Me.Controls.Add(Me.lblGood_qty_value)
        Me.Controls.Add(Me.lblPlan_qty_value)
        Me.Controls.Add(Me.lblPartnumber_value)
        Me.Controls.Add(Me.lblWo_value)
        Me.Controls.Add(Me.lblQuestion)
        Me.Controls.Add(Me.lblDiff_header)
        Me.Controls.Add(Me.lblScrap_qty)
        Me.Controls.Add(Me.lblGood_qty_header)
        Me.Controls.Add(Me.lblPlanned_qty_header)
        Me.Controls.Add(Me.lblPartnumber_header)
        Me.Controls.Add(Me.lblWO_header)
        Me.Controls.Add(Me.btnAbort)
        Me.Controls.Add(Me.btnOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(655, 351)
        Me.MinimizeBox = False
        Me.Name = "frmSF203"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSF203"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbort As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblWO_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartnumber_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_qty_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGood_qty_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap_qty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDiff_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQuestion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDiff_qty_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblScrap_qty_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGood_qty_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlan_qty_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartnumber_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWo_value As DevExpress.XtraEditors.LabelControl
End Class
