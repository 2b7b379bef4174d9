<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMachine_setting
    Inherits DevExpress.XtraEditors.XtraForm

    'Formuläret överlagrar dispose för att rensa upp komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Krävs av Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Form Designer
    'Den kan ändras med Windows Form Designer.  
    'Ändra den inte i kodredigeraren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachine_setting))
        Me.gcSelection = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSearch = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.cePart_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.cePart_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceMachine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow = New DevExpress.XtraEditors.SimpleButton()
        Me.lblShow_all_machines = New DevExpress.XtraEditors.LabelControl()
        Me.cbxShow_all_machines = New DevExpress.XtraEditors.CheckEdit()
        Me.gcMachine_setting = New DevExpress.XtraGrid.GridControl()
        Me.gvMachine_setting = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_selection = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_opc_values = New System.ComponentModel.BackgroundWorker()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.gpMachine_setting_grid = New DevExpress.XtraEditors.GroupControl()
        Me.tmrLoad_opc_values = New System.Windows.Forms.Timer(Me.components)
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelection.SuspendLayout()
        Me.tblpSearch.SuspendLayout()
        CType(Me.cePart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMachine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxShow_all_machines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMachine_setting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMachine_setting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpMachine_setting_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpMachine_setting_grid.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcSelection
        '
        Me.gcSelection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSelection.Controls.Add(Me.tblpSearch)
        Me.gcSelection.Location = New System.Drawing.Point(12, 12)
        Me.gcSelection.Name = "gcSelection"
        Me.gcSelection.Size = New System.Drawing.Size(984, 108)
        Me.gcSelection.TabIndex = 0
        Me.gcSelection.Text = "Urval"
        '
        'tblpSearch
        '
        Me.tblpSearch.ColumnCount = 4
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch.Controls.Add(Me.lblMachine_id, 0, 0)
        Me.tblpSearch.Controls.Add(Me.lblPart_no, 2, 0)
        Me.tblpSearch.Controls.Add(Me.cePart_type, 1, 1)
        Me.tblpSearch.Controls.Add(Me.lblPart_type, 0, 1)
        Me.tblpSearch.Controls.Add(Me.cePart_no, 3, 0)
        Me.tblpSearch.Controls.Add(Me.ceMachine_id, 1, 0)
        Me.tblpSearch.Controls.Add(Me.btnShow, 3, 2)
        Me.tblpSearch.Controls.Add(Me.lblShow_all_machines, 2, 1)
        Me.tblpSearch.Controls.Add(Me.cbxShow_all_machines, 3, 1)
        Me.tblpSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch.Location = New System.Drawing.Point(2, 23)
        Me.tblpSearch.Name = "tblpSearch"
        Me.tblpSearch.RowCount = 4
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch.Size = New System.Drawing.Size(980, 83)
        Me.tblpSearch.TabIndex = 7
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Appearance.Options.UseTextOptions = True
        Me.lblMachine_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(3, 3)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(94, 19)
        Me.lblMachine_id.TabIndex = 3
        Me.lblMachine_id.Text = "Maskin:"
        '
        'lblPart_no
        '
        Me.lblPart_no.Appearance.Options.UseTextOptions = True
        Me.lblPart_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(493, 3)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(94, 19)
        Me.lblPart_no.TabIndex = 4
        Me.lblPart_no.Text = "Artikel:"
        '
        'cePart_type
        '
        Me.cePart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cePart_type.Location = New System.Drawing.Point(103, 28)
        Me.cePart_type.Name = "cePart_type"
        Me.cePart_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePart_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cePart_type.Size = New System.Drawing.Size(384, 20)
        Me.cePart_type.TabIndex = 2
        '
        'lblPart_type
        '
        Me.lblPart_type.Appearance.Options.UseTextOptions = True
        Me.lblPart_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(3, 28)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(94, 19)
        Me.lblPart_type.TabIndex = 5
        Me.lblPart_type.Text = "Artikeltyp:"
        '
        'cePart_no
        '
        Me.cePart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cePart_no.Location = New System.Drawing.Point(593, 3)
        Me.cePart_no.Name = "cePart_no"
        Me.cePart_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePart_no.Size = New System.Drawing.Size(384, 20)
        Me.cePart_no.TabIndex = 1
        '
        'ceMachine_id
        '
        Me.ceMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceMachine_id.Location = New System.Drawing.Point(103, 3)
        Me.ceMachine_id.Name = "ceMachine_id"
        Me.ceMachine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMachine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ceMachine_id.Size = New System.Drawing.Size(384, 20)
        Me.ceMachine_id.TabIndex = 0
        '
        'btnShow
        '
        Me.btnShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow.Enabled = False
        Me.btnShow.Location = New System.Drawing.Point(902, 54)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(75, 23)
        Me.btnShow.TabIndex = 6
        Me.btnShow.Text = "Visa"
        '
        'lblShow_all_machines
        '
        Me.lblShow_all_machines.Appearance.Options.UseTextOptions = True
        Me.lblShow_all_machines.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblShow_all_machines.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblShow_all_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShow_all_machines.Location = New System.Drawing.Point(493, 28)
        Me.lblShow_all_machines.Name = "lblShow_all_machines"
        Me.lblShow_all_machines.Size = New System.Drawing.Size(94, 19)
        Me.lblShow_all_machines.TabIndex = 7
        Me.lblShow_all_machines.Text = "Visa alla maskiner:"
        '
        'cbxShow_all_machines
        '
        Me.cbxShow_all_machines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxShow_all_machines.Location = New System.Drawing.Point(593, 28)
        Me.cbxShow_all_machines.Name = "cbxShow_all_machines"
        Me.cbxShow_all_machines.Properties.Caption = ""
        Me.cbxShow_all_machines.Size = New System.Drawing.Size(384, 19)
        Me.cbxShow_all_machines.TabIndex = 8
        '
        'gcMachine_setting
        '
        Me.gcMachine_setting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMachine_setting.Location = New System.Drawing.Point(5, 23)
        Me.gcMachine_setting.MainView = Me.gvMachine_setting
        Me.gcMachine_setting.Name = "gcMachine_setting"
        Me.gcMachine_setting.Size = New System.Drawing.Size(974, 468)
        Me.gcMachine_setting.TabIndex = 1
        Me.gcMachine_setting.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMachine_setting})
        '
        'gvMachine_setting
        '
        Me.gvMachine_setting.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMachine_setting.Appearance.OddRow.Options.UseBackColor = True
        Me.gvMachine_setting.GridControl = Me.gcMachine_setting
        Me.gvMachine_setting.Name = "gvMachine_setting"
        Me.gvMachine_setting.OptionsView.EnableAppearanceOddRow = True
        Me.gvMachine_setting.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_selection
        '
        '
        'bgwLoad_opc_values
        '
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(904, 497)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Uppdatera"
        '
        'gpMachine_setting_grid
        '
        Me.gpMachine_setting_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpMachine_setting_grid.Controls.Add(Me.gcMachine_setting)
        Me.gpMachine_setting_grid.Controls.Add(Me.btnUpdate)
        Me.gpMachine_setting_grid.Location = New System.Drawing.Point(12, 124)
        Me.gpMachine_setting_grid.Name = "gpMachine_setting_grid"
        Me.gpMachine_setting_grid.Size = New System.Drawing.Size(984, 525)
        Me.gpMachine_setting_grid.TabIndex = 3
        Me.gpMachine_setting_grid.Text = "Inställningar för urval"
        '
        'tmrLoad_opc_values
        '
        Me.tmrLoad_opc_values.Interval = 10000
        '
        'frmMachine_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.gpMachine_setting_grid)
        Me.Controls.Add(Me.gcSelection)
        Me.IconOptions.Icon = CType(resources.GetObject("frmMachine_setting.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmMachine_setting"
        Me.Text = "Maskininställningar"
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelection.ResumeLayout(False)
        Me.tblpSearch.ResumeLayout(False)
        Me.tblpSearch.PerformLayout()
        CType(Me.cePart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMachine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxShow_all_machines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMachine_setting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMachine_setting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpMachine_setting_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpMachine_setting_grid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcSelection As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpSearch As TableLayoutPanel
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePart_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePart_no As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ceMachine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gcMachine_setting As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMachine_setting As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_selection As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_opc_values As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblShow_all_machines As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxShow_all_machines As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpMachine_setting_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tmrLoad_opc_values As Timer
End Class
