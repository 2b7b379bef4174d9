<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activity_manual_measurement_input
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMaxOuterDiameter = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinOuterDiameter = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaxWallThickness = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinWallThickness = New DevExpress.XtraEditors.LabelControl()
        Me.teMaxOuterDiameter = New DevExpress.XtraEditors.TextEdit()
        Me.teMinOuterDiameter = New DevExpress.XtraEditors.TextEdit()
        Me.teMaxWallThickness = New DevExpress.XtraEditors.TextEdit()
        Me.teMinWallThickness = New DevExpress.XtraEditors.TextEdit()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAverageOuterDiameter = New DevExpress.XtraEditors.LabelControl()
        Me.teAverageOuterDiameter = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.teMaxOuterDiameter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMinOuterDiameter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMaxWallThickness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMinWallThickness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teAverageOuterDiameter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblMaxOuterDiameter, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMinOuterDiameter, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMaxWallThickness, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMinWallThickness, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.teMaxOuterDiameter, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.teMinOuterDiameter, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.teMaxWallThickness, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.teMinWallThickness, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOk, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAverageOuterDiameter, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.teAverageOuterDiameter, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(308, 213)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblMaxOuterDiameter
        '
        Me.lblMaxOuterDiameter.Appearance.Options.UseTextOptions = True
        Me.lblMaxOuterDiameter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMaxOuterDiameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaxOuterDiameter.Location = New System.Drawing.Point(3, 3)
        Me.lblMaxOuterDiameter.Name = "lblMaxOuterDiameter"
        Me.lblMaxOuterDiameter.Size = New System.Drawing.Size(144, 24)
        Me.lblMaxOuterDiameter.TabIndex = 0
        Me.lblMaxOuterDiameter.Text = "Max ytterdiameter"
        '
        'lblMinOuterDiameter
        '
        Me.lblMinOuterDiameter.Appearance.Options.UseTextOptions = True
        Me.lblMinOuterDiameter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMinOuterDiameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMinOuterDiameter.Location = New System.Drawing.Point(3, 33)
        Me.lblMinOuterDiameter.Name = "lblMinOuterDiameter"
        Me.lblMinOuterDiameter.Size = New System.Drawing.Size(144, 24)
        Me.lblMinOuterDiameter.TabIndex = 1
        Me.lblMinOuterDiameter.Text = "Min ytterdiameter"
        '
        'lblMaxWallThickness
        '
        Me.lblMaxWallThickness.Appearance.Options.UseTextOptions = True
        Me.lblMaxWallThickness.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMaxWallThickness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMaxWallThickness.Location = New System.Drawing.Point(3, 93)
        Me.lblMaxWallThickness.Name = "lblMaxWallThickness"
        Me.lblMaxWallThickness.Size = New System.Drawing.Size(144, 24)
        Me.lblMaxWallThickness.TabIndex = 2
        Me.lblMaxWallThickness.Text = "Max väggtjocklek"
        '
        'lblMinWallThickness
        '
        Me.lblMinWallThickness.Appearance.Options.UseTextOptions = True
        Me.lblMinWallThickness.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMinWallThickness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMinWallThickness.Location = New System.Drawing.Point(3, 123)
        Me.lblMinWallThickness.Name = "lblMinWallThickness"
        Me.lblMinWallThickness.Size = New System.Drawing.Size(144, 24)
        Me.lblMinWallThickness.TabIndex = 3
        Me.lblMinWallThickness.Text = "Min väggtjocklek"
        '
        'teMaxOuterDiameter
        '
        Me.teMaxOuterDiameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMaxOuterDiameter.Location = New System.Drawing.Point(153, 3)
        Me.teMaxOuterDiameter.Name = "teMaxOuterDiameter"
        Me.teMaxOuterDiameter.Size = New System.Drawing.Size(144, 20)
        Me.teMaxOuterDiameter.TabIndex = 6
        '
        'teMinOuterDiameter
        '
        Me.teMinOuterDiameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMinOuterDiameter.Location = New System.Drawing.Point(153, 33)
        Me.teMinOuterDiameter.Name = "teMinOuterDiameter"
        Me.teMinOuterDiameter.Size = New System.Drawing.Size(144, 20)
        Me.teMinOuterDiameter.TabIndex = 7
        '
        'teMaxWallThickness
        '
        Me.teMaxWallThickness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMaxWallThickness.Location = New System.Drawing.Point(153, 93)
        Me.teMaxWallThickness.Name = "teMaxWallThickness"
        Me.teMaxWallThickness.Size = New System.Drawing.Size(144, 20)
        Me.teMaxWallThickness.TabIndex = 8
        '
        'teMinWallThickness
        '
        Me.teMinWallThickness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMinWallThickness.Location = New System.Drawing.Point(153, 123)
        Me.teMinWallThickness.Name = "teMinWallThickness"
        Me.teMinWallThickness.Size = New System.Drawing.Size(144, 20)
        Me.teMinWallThickness.TabIndex = 9
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Location = New System.Drawing.Point(153, 153)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(144, 48)
        Me.btnOk.TabIndex = 12
        Me.btnOk.Text = "Godkänn mätning"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 153)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(144, 48)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Avbryt"
        '
        'lblAverageOuterDiameter
        '
        Me.lblAverageOuterDiameter.Appearance.Options.UseTextOptions = True
        Me.lblAverageOuterDiameter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAverageOuterDiameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAverageOuterDiameter.Location = New System.Drawing.Point(3, 63)
        Me.lblAverageOuterDiameter.Name = "lblAverageOuterDiameter"
        Me.lblAverageOuterDiameter.Size = New System.Drawing.Size(144, 24)
        Me.lblAverageOuterDiameter.TabIndex = 14
        Me.lblAverageOuterDiameter.Text = "Medelytterdiameter"
        '
        'teAverageOuterDiameter
        '
        Me.teAverageOuterDiameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teAverageOuterDiameter.Enabled = False
        Me.teAverageOuterDiameter.Location = New System.Drawing.Point(153, 63)
        Me.teAverageOuterDiameter.Name = "teAverageOuterDiameter"
        Me.teAverageOuterDiameter.Size = New System.Drawing.Size(144, 20)
        Me.teAverageOuterDiameter.TabIndex = 15
        '
        'frmInternal_activity_manual_measurement_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(308, 213)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.IconOptions.Image = Global.dratenex.My.Resources.Resources.fensavo_icon
        Me.MaximumSize = New System.Drawing.Size(310, 245)
        Me.MinimumSize = New System.Drawing.Size(310, 215)
        Me.Name = "frmInternal_activity_manual_measurement_input"
        Me.Text = "Manuell mätning"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.teMaxOuterDiameter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMinOuterDiameter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMaxWallThickness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMinWallThickness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teAverageOuterDiameter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblMaxOuterDiameter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinOuterDiameter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaxWallThickness As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinWallThickness As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teMaxOuterDiameter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teMinOuterDiameter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teMaxWallThickness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teMinWallThickness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAverageOuterDiameter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teAverageOuterDiameter As DevExpress.XtraEditors.TextEdit
End Class
