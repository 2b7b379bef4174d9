<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChange_and_restart_order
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChange_and_restart_order))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPlan_cycle_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMan_factor_setup_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMan_factor_run_label = New DevExpress.XtraEditors.LabelControl()
        Me.tePlan_cycle_time = New DevExpress.XtraEditors.TextEdit()
        Me.teMan_factor_setup = New DevExpress.XtraEditors.TextEdit()
        Me.teMan_factor_run = New DevExpress.XtraEditors.TextEdit()
        Me.bgwGet_order_info = New System.ComponentModel.BackgroundWorker()
        Me.lblMethod_selection = New DevExpress.XtraEditors.LabelControl()
        Me.cboMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tblpMain.SuspendLayout()
        CType(Me.tePlan_cycle_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMan_factor_setup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMan_factor_run.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 4
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnOk, 3, 4)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 4)
        Me.tblpMain.Controls.Add(Me.lblPlan_cycle_time_label, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblMan_factor_setup_label, 0, 1)
        Me.tblpMain.Controls.Add(Me.lblMan_factor_run_label, 0, 2)
        Me.tblpMain.Controls.Add(Me.tePlan_cycle_time, 2, 0)
        Me.tblpMain.Controls.Add(Me.teMan_factor_setup, 2, 1)
        Me.tblpMain.Controls.Add(Me.teMan_factor_run, 2, 2)
        Me.tblpMain.Controls.Add(Me.lblMethod_selection, 0, 3)
        Me.tblpMain.Controls.Add(Me.cboMethod, 2, 3)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 5
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(304, 138)
        Me.tblpMain.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(207, 107)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(94, 28)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 107)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 28)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'lblPlan_cycle_time_label
        '
        Me.lblPlan_cycle_time_label.Appearance.Options.UseTextOptions = True
        Me.lblPlan_cycle_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tblpMain.SetColumnSpan(Me.lblPlan_cycle_time_label, 2)
        Me.lblPlan_cycle_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlan_cycle_time_label.Location = New System.Drawing.Point(3, 3)
        Me.lblPlan_cycle_time_label.Name = "lblPlan_cycle_time_label"
        Me.lblPlan_cycle_time_label.Size = New System.Drawing.Size(144, 20)
        Me.lblPlan_cycle_time_label.TabIndex = 2
        Me.lblPlan_cycle_time_label.Text = "Planned cycle time:"
        '
        'lblMan_factor_setup_label
        '
        Me.lblMan_factor_setup_label.Appearance.Options.UseTextOptions = True
        Me.lblMan_factor_setup_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tblpMain.SetColumnSpan(Me.lblMan_factor_setup_label, 2)
        Me.lblMan_factor_setup_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMan_factor_setup_label.Location = New System.Drawing.Point(3, 29)
        Me.lblMan_factor_setup_label.Name = "lblMan_factor_setup_label"
        Me.lblMan_factor_setup_label.Size = New System.Drawing.Size(144, 20)
        Me.lblMan_factor_setup_label.TabIndex = 3
        Me.lblMan_factor_setup_label.Text = "Man factor setup:"
        '
        'lblMan_factor_run_label
        '
        Me.lblMan_factor_run_label.Appearance.Options.UseTextOptions = True
        Me.lblMan_factor_run_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tblpMain.SetColumnSpan(Me.lblMan_factor_run_label, 2)
        Me.lblMan_factor_run_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMan_factor_run_label.Location = New System.Drawing.Point(3, 55)
        Me.lblMan_factor_run_label.Name = "lblMan_factor_run_label"
        Me.lblMan_factor_run_label.Size = New System.Drawing.Size(144, 20)
        Me.lblMan_factor_run_label.TabIndex = 4
        Me.lblMan_factor_run_label.Text = "Man factor run:"
        '
        'tePlan_cycle_time
        '
        Me.tblpMain.SetColumnSpan(Me.tePlan_cycle_time, 2)
        Me.tePlan_cycle_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tePlan_cycle_time.Enabled = False
        Me.tePlan_cycle_time.Location = New System.Drawing.Point(153, 3)
        Me.tePlan_cycle_time.Name = "tePlan_cycle_time"
        Me.tePlan_cycle_time.Size = New System.Drawing.Size(148, 20)
        Me.tePlan_cycle_time.TabIndex = 5
        '
        'teMan_factor_setup
        '
        Me.tblpMain.SetColumnSpan(Me.teMan_factor_setup, 2)
        Me.teMan_factor_setup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMan_factor_setup.Enabled = False
        Me.teMan_factor_setup.Location = New System.Drawing.Point(153, 29)
        Me.teMan_factor_setup.Name = "teMan_factor_setup"
        Me.teMan_factor_setup.Size = New System.Drawing.Size(148, 20)
        Me.teMan_factor_setup.TabIndex = 6
        '
        'teMan_factor_run
        '
        Me.tblpMain.SetColumnSpan(Me.teMan_factor_run, 2)
        Me.teMan_factor_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMan_factor_run.Enabled = False
        Me.teMan_factor_run.Location = New System.Drawing.Point(153, 55)
        Me.teMan_factor_run.Name = "teMan_factor_run"
        Me.teMan_factor_run.Size = New System.Drawing.Size(148, 20)
        Me.teMan_factor_run.TabIndex = 7
        '
        'bgwGet_order_info
        '
        '
        'lblMethod_selection
        '
        Me.lblMethod_selection.Appearance.Options.UseTextOptions = True
        Me.lblMethod_selection.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMethod_selection.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tblpMain.SetColumnSpan(Me.lblMethod_selection, 2)
        Me.lblMethod_selection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMethod_selection.Location = New System.Drawing.Point(3, 81)
        Me.lblMethod_selection.Name = "lblMethod_selection"
        Me.lblMethod_selection.Size = New System.Drawing.Size(144, 20)
        Me.lblMethod_selection.TabIndex = 8
        Me.lblMethod_selection.Text = "Methodselection:"
        '
        'cboMethod
        '
        Me.tblpMain.SetColumnSpan(Me.cboMethod, 2)
        Me.cboMethod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboMethod.Location = New System.Drawing.Point(153, 81)
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMethod.Size = New System.Drawing.Size(148, 20)
        Me.cboMethod.TabIndex = 9
        '
        'frmChange_and_restart_order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 138)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmChange_and_restart_order.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(320, 170)
        Me.MinimumSize = New System.Drawing.Size(306, 163)
        Me.Name = "frmChange_and_restart_order"
        Me.Text = "Edit order"
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.tePlan_cycle_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMan_factor_setup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMan_factor_run.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPlan_cycle_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMan_factor_setup_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMan_factor_run_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tePlan_cycle_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teMan_factor_setup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teMan_factor_run As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bgwGet_order_info As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblMethod_selection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMethod As DevExpress.XtraEditors.ComboBoxEdit
End Class
