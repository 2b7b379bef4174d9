<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcess_data_live_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProcess_data_live_settings))
        Me.btnHorizontal = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReset_min_max = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShow_legend = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSvae = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.calMinutes = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMinutes = New DevExpress.XtraEditors.LabelControl()
        Me.gcList = New DevExpress.XtraGrid.GridControl()
        Me.gvList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbBackground_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbStrip_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblBackground_color = New DevExpress.XtraEditors.LabelControl()
        Me.lblStrip_color = New DevExpress.XtraEditors.LabelControl()
        Me.lblWindow_timer = New DevExpress.XtraEditors.LabelControl()
        Me.btnMin_max_current = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShow_y_axis = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdjust_position = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.calMinutes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBackground_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStrip_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnHorizontal
        '
        Me.btnHorizontal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHorizontal.Location = New System.Drawing.Point(466, 12)
        Me.btnHorizontal.Name = "btnHorizontal"
        Me.btnHorizontal.Size = New System.Drawing.Size(146, 51)
        Me.btnHorizontal.TabIndex = 1
        Me.btnHorizontal.Text = "Horizontal"
        '
        'btnReset_min_max
        '
        Me.btnReset_min_max.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReset_min_max.Location = New System.Drawing.Point(466, 69)
        Me.btnReset_min_max.Name = "btnReset_min_max"
        Me.btnReset_min_max.Size = New System.Drawing.Size(146, 51)
        Me.btnReset_min_max.TabIndex = 2
        Me.btnReset_min_max.Text = "reset minmax"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(466, 126)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(146, 51)
        Me.btnExport.TabIndex = 3
        Me.btnExport.Text = "Export"
        '
        'btnShow_legend
        '
        Me.btnShow_legend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_legend.Location = New System.Drawing.Point(466, 183)
        Me.btnShow_legend.Name = "btnShow_legend"
        Me.btnShow_legend.Size = New System.Drawing.Size(146, 49)
        Me.btnShow_legend.TabIndex = 4
        Me.btnShow_legend.Text = "Show legend"
        '
        'btnSvae
        '
        Me.btnSvae.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSvae.Location = New System.Drawing.Point(537, 528)
        Me.btnSvae.Name = "btnSvae"
        Me.btnSvae.Size = New System.Drawing.Size(75, 49)
        Me.btnSvae.TabIndex = 6
        Me.btnSvae.Text = "save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(12, 528)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 49)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "cancel"
        '
        'calMinutes
        '
        Me.calMinutes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.calMinutes.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.calMinutes.Location = New System.Drawing.Point(466, 371)
        Me.calMinutes.Name = "calMinutes"
        Me.calMinutes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.calMinutes.Properties.Appearance.Options.UseFont = True
        Me.calMinutes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calMinutes.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.calMinutes.Properties.IsFloatValue = False
        Me.calMinutes.Properties.Mask.EditMask = "N00"
        Me.calMinutes.Size = New System.Drawing.Size(103, 40)
        Me.calMinutes.TabIndex = 8
        '
        'lblMinutes
        '
        Me.lblMinutes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMinutes.Location = New System.Drawing.Point(575, 394)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(37, 13)
        Me.lblMinutes.TabIndex = 9
        Me.lblMinutes.Text = "Minutes"
        '
        'gcList
        '
        Me.gcList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcList.Location = New System.Drawing.Point(13, 13)
        Me.gcList.MainView = Me.gvList
        Me.gcList.Name = "gcList"
        Me.gcList.Size = New System.Drawing.Size(447, 509)
        Me.gcList.TabIndex = 10
        Me.gcList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvList})
        '
        'gvList
        '
        Me.gvList.GridControl = Me.gcList
        Me.gvList.Name = "gvList"
        Me.gvList.OptionsSelection.MultiSelect = True
        Me.gvList.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvList.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvList.OptionsView.ShowGroupPanel = False
        '
        'cmbBackground_color
        '
        Me.cmbBackground_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBackground_color.Location = New System.Drawing.Point(466, 436)
        Me.cmbBackground_color.Name = "cmbBackground_color"
        Me.cmbBackground_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.cmbBackground_color.Properties.Appearance.Options.UseFont = True
        Me.cmbBackground_color.Properties.AutoComplete = False
        Me.cmbBackground_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBackground_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBackground_color.Size = New System.Drawing.Size(146, 30)
        Me.cmbBackground_color.TabIndex = 13
        '
        'cmbStrip_color
        '
        Me.cmbStrip_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbStrip_color.Location = New System.Drawing.Point(466, 491)
        Me.cmbStrip_color.Name = "cmbStrip_color"
        Me.cmbStrip_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.cmbStrip_color.Properties.Appearance.Options.UseFont = True
        Me.cmbStrip_color.Properties.AutoComplete = False
        Me.cmbStrip_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStrip_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStrip_color.Size = New System.Drawing.Size(146, 30)
        Me.cmbStrip_color.TabIndex = 14
        '
        'lblBackground_color
        '
        Me.lblBackground_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBackground_color.Location = New System.Drawing.Point(466, 417)
        Me.lblBackground_color.Name = "lblBackground_color"
        Me.lblBackground_color.Size = New System.Drawing.Size(82, 13)
        Me.lblBackground_color.TabIndex = 15
        Me.lblBackground_color.Text = "background color"
        '
        'lblStrip_color
        '
        Me.lblStrip_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStrip_color.Location = New System.Drawing.Point(466, 472)
        Me.lblStrip_color.Name = "lblStrip_color"
        Me.lblStrip_color.Size = New System.Drawing.Size(47, 13)
        Me.lblStrip_color.TabIndex = 16
        Me.lblStrip_color.Text = "strip color"
        '
        'lblWindow_timer
        '
        Me.lblWindow_timer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWindow_timer.Location = New System.Drawing.Point(466, 352)
        Me.lblWindow_timer.Name = "lblWindow_timer"
        Me.lblWindow_timer.Size = New System.Drawing.Size(82, 13)
        Me.lblWindow_timer.TabIndex = 17
        Me.lblWindow_timer.Text = "background color"
        '
        'btnMin_max_current
        '
        Me.btnMin_max_current.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMin_max_current.Location = New System.Drawing.Point(466, 238)
        Me.btnMin_max_current.Name = "btnMin_max_current"
        Me.btnMin_max_current.Size = New System.Drawing.Size(146, 51)
        Me.btnMin_max_current.TabIndex = 18
        Me.btnMin_max_current.Text = "MinMaxCurrent"
        '
        'btnShow_y_axis
        '
        Me.btnShow_y_axis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_y_axis.Location = New System.Drawing.Point(466, 295)
        Me.btnShow_y_axis.Name = "btnShow_y_axis"
        Me.btnShow_y_axis.Size = New System.Drawing.Size(146, 51)
        Me.btnShow_y_axis.TabIndex = 19
        Me.btnShow_y_axis.Text = "Show_y_axis"
        '
        'btnAdjust_position
        '
        Me.btnAdjust_position.Location = New System.Drawing.Point(433, 527)
        Me.btnAdjust_position.Name = "btnAdjust_position"
        Me.btnAdjust_position.Size = New System.Drawing.Size(98, 50)
        Me.btnAdjust_position.TabIndex = 20
        Me.btnAdjust_position.Text = "Adjust Position"
        Me.btnAdjust_position.Visible = False
        '
        'frmProcess_data_live_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 589)
        Me.Controls.Add(Me.btnAdjust_position)
        Me.Controls.Add(Me.btnShow_y_axis)
        Me.Controls.Add(Me.btnMin_max_current)
        Me.Controls.Add(Me.lblWindow_timer)
        Me.Controls.Add(Me.lblStrip_color)
        Me.Controls.Add(Me.lblBackground_color)
        Me.Controls.Add(Me.cmbStrip_color)
        Me.Controls.Add(Me.cmbBackground_color)
        Me.Controls.Add(Me.gcList)
        Me.Controls.Add(Me.lblMinutes)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSvae)
        Me.Controls.Add(Me.btnShow_legend)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnReset_min_max)
        Me.Controls.Add(Me.btnHorizontal)
        Me.Controls.Add(Me.calMinutes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(640, 628)
        Me.Name = "frmProcess_data_live_settings"
        Me.Text = "frmProcess_data_live_settings"
        CType(Me.calMinutes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBackground_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStrip_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnHorizontal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReset_min_max As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShow_legend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSvae As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents calMinutes As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblMinutes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcList As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbBackground_color As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbStrip_color As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblBackground_color As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStrip_color As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWindow_timer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMin_max_current As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShow_y_axis As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdjust_position As DevExpress.XtraEditors.SimpleButton
End Class
