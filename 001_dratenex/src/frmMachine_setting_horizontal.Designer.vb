<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMachine_setting_horizontal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachine_setting_horizontal))
        Me.gcSelection = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSearch = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.ceMachine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnShow = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.cePart_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gpMachine_setting_grid = New DevExpress.XtraEditors.GroupControl()
        Me.tlpSelection = New System.Windows.Forms.TableLayoutPanel()
        Me.gcMachine_setting = New DevExpress.XtraGrid.GridControl()
        Me.gvMachine_setting = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.toolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd_part = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCopy_row = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_selection = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelection.SuspendLayout()
        Me.tblpSearch.SuspendLayout()
        CType(Me.ceMachine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpMachine_setting_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpMachine_setting_grid.SuspendLayout()
        Me.tlpSelection.SuspendLayout()
        CType(Me.gcMachine_setting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMachine_setting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcSelection
        '
        Me.gcSelection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSelection.Controls.Add(Me.tblpSearch)
        Me.gcSelection.Location = New System.Drawing.Point(12, 12)
        Me.gcSelection.Name = "gcSelection"
        Me.gcSelection.Size = New System.Drawing.Size(984, 80)
        Me.gcSelection.TabIndex = 1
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
        Me.tblpSearch.Controls.Add(Me.ceMachine_id, 1, 0)
        Me.tblpSearch.Controls.Add(Me.btnShow, 3, 1)
        Me.tblpSearch.Controls.Add(Me.lblPart_type, 2, 0)
        Me.tblpSearch.Controls.Add(Me.cePart_type, 3, 0)
        Me.tblpSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch.Location = New System.Drawing.Point(2, 20)
        Me.tblpSearch.Name = "tblpSearch"
        Me.tblpSearch.RowCount = 3
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch.Size = New System.Drawing.Size(980, 58)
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
        Me.btnShow.Location = New System.Drawing.Point(902, 29)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(75, 23)
        Me.btnShow.TabIndex = 6
        Me.btnShow.Text = "Visa"
        '
        'lblPart_type
        '
        Me.lblPart_type.Appearance.Options.UseTextOptions = True
        Me.lblPart_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(493, 3)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(94, 19)
        Me.lblPart_type.TabIndex = 5
        Me.lblPart_type.Text = "Artikeltyp:"
        '
        'cePart_type
        '
        Me.cePart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cePart_type.Location = New System.Drawing.Point(593, 3)
        Me.cePart_type.Name = "cePart_type"
        Me.cePart_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePart_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cePart_type.Size = New System.Drawing.Size(384, 20)
        Me.cePart_type.TabIndex = 2
        '
        'gpMachine_setting_grid
        '
        Me.gpMachine_setting_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpMachine_setting_grid.Controls.Add(Me.tlpSelection)
        Me.gpMachine_setting_grid.Location = New System.Drawing.Point(12, 96)
        Me.gpMachine_setting_grid.Name = "gpMachine_setting_grid"
        Me.gpMachine_setting_grid.Size = New System.Drawing.Size(984, 553)
        Me.gpMachine_setting_grid.TabIndex = 4
        Me.gpMachine_setting_grid.Text = "Inställningar för urval"
        '
        'tlpSelection
        '
        Me.tlpSelection.ColumnCount = 6
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpSelection.Controls.Add(Me.gcMachine_setting, 0, 0)
        Me.tlpSelection.Controls.Add(Me.btnClose, 0, 1)
        Me.tlpSelection.Controls.Add(Me.btnUpdate, 5, 1)
        Me.tlpSelection.Controls.Add(Me.btnAdd_part, 4, 1)
        Me.tlpSelection.Controls.Add(Me.btnCopy_row, 3, 1)
        Me.tlpSelection.Controls.Add(Me.btnDelete, 2, 1)
        Me.tlpSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSelection.Location = New System.Drawing.Point(2, 20)
        Me.tlpSelection.Name = "tlpSelection"
        Me.tlpSelection.RowCount = 2
        Me.tlpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpSelection.Size = New System.Drawing.Size(980, 531)
        Me.tlpSelection.TabIndex = 3
        '
        'gcMachine_setting
        '
        Me.gcMachine_setting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpSelection.SetColumnSpan(Me.gcMachine_setting, 6)
        Me.gcMachine_setting.Location = New System.Drawing.Point(3, 3)
        Me.gcMachine_setting.MainView = Me.gvMachine_setting
        Me.gcMachine_setting.Name = "gcMachine_setting"
        Me.gcMachine_setting.Size = New System.Drawing.Size(974, 495)
        Me.gcMachine_setting.TabIndex = 1
        Me.gcMachine_setting.ToolTipController = Me.toolTipController
        Me.gcMachine_setting.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMachine_setting})
        '
        'gvMachine_setting
        '
        Me.gvMachine_setting.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMachine_setting.Appearance.OddRow.Options.UseBackColor = True
        Me.gvMachine_setting.GridControl = Me.gcMachine_setting
        Me.gvMachine_setting.Name = "gvMachine_setting"
        Me.gvMachine_setting.OptionsLayout.StoreAllOptions = True
        Me.gvMachine_setting.OptionsLayout.StoreAppearance = True
        Me.gvMachine_setting.OptionsLayout.StoreFormatRules = True
        Me.gvMachine_setting.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.gvMachine_setting.OptionsView.ColumnAutoWidth = False
        Me.gvMachine_setting.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvMachine_setting.OptionsView.EnableAppearanceOddRow = True
        Me.gvMachine_setting.OptionsView.ShowGroupPanel = False
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(3, 504)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 24)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Stäng"
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.Location = New System.Drawing.Point(903, 504)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(74, 24)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Uppdatera"
        '
        'btnAdd_part
        '
        Me.btnAdd_part.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_part.Location = New System.Drawing.Point(803, 504)
        Me.btnAdd_part.Name = "btnAdd_part"
        Me.btnAdd_part.Size = New System.Drawing.Size(94, 24)
        Me.btnAdd_part.TabIndex = 3
        Me.btnAdd_part.Text = "Lägg till artikel"
        '
        'btnCopy_row
        '
        Me.btnCopy_row.Location = New System.Drawing.Point(703, 504)
        Me.btnCopy_row.Name = "btnCopy_row"
        Me.btnCopy_row.Size = New System.Drawing.Size(94, 24)
        Me.btnCopy_row.TabIndex = 5
        Me.btnCopy_row.Text = "Kopiera artikel"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(603, 504)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(94, 24)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Ta bort artikel"
        '
        'frmMachine_setting_horizontal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.gpMachine_setting_grid)
        Me.Controls.Add(Me.gcSelection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMachine_setting_horizontal"
        Me.Text = "Machine setting"
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelection.ResumeLayout(False)
        Me.tblpSearch.ResumeLayout(False)
        Me.tblpSearch.PerformLayout()
        CType(Me.ceMachine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpMachine_setting_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpMachine_setting_grid.ResumeLayout(False)
        Me.tlpSelection.ResumeLayout(False)
        CType(Me.gcMachine_setting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMachine_setting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcSelection As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpSearch As TableLayoutPanel
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePart_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMachine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpMachine_setting_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcMachine_setting As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMachine_setting As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_selection As System.ComponentModel.BackgroundWorker
    Friend WithEvents tlpSelection As TableLayoutPanel
    Friend WithEvents btnAdd_part As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopy_row As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents toolTipController As DevExpress.Utils.ToolTipController
End Class
