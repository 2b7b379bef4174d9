<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPart_setting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPart_setting))
        Me.gcSelection = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSearch = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.cePart_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.cePart_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceShow_all_parts = New DevExpress.XtraEditors.CheckEdit()
        Me.lblShow_all_parts = New DevExpress.XtraEditors.LabelControl()
        Me.btnShow = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_selection = New System.ComponentModel.BackgroundWorker()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.gvPart_setting = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcPart_setting = New DevExpress.XtraGrid.GridControl()
        Me.gpMachine_setting_grid = New DevExpress.XtraEditors.GroupControl()
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelection.SuspendLayout()
        Me.tblpSearch.SuspendLayout()
        CType(Me.cePart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceShow_all_parts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPart_setting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPart_setting, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.gcSelection.Size = New System.Drawing.Size(984, 100)
        Me.gcSelection.TabIndex = 4
        Me.gcSelection.Text = "Urval"
        '
        'tblpSearch
        '
        Me.tblpSearch.ColumnCount = 4
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSearch.Controls.Add(Me.lblPart_no, 0, 0)
        Me.tblpSearch.Controls.Add(Me.cePart_type, 3, 0)
        Me.tblpSearch.Controls.Add(Me.lblPart_type, 2, 0)
        Me.tblpSearch.Controls.Add(Me.cePart_no, 1, 0)
        Me.tblpSearch.Controls.Add(Me.ceShow_all_parts, 1, 1)
        Me.tblpSearch.Controls.Add(Me.lblShow_all_parts, 0, 1)
        Me.tblpSearch.Controls.Add(Me.btnShow, 3, 2)
        Me.tblpSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch.Location = New System.Drawing.Point(2, 23)
        Me.tblpSearch.Name = "tblpSearch"
        Me.tblpSearch.RowCount = 3
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch.Size = New System.Drawing.Size(980, 75)
        Me.tblpSearch.TabIndex = 7
        '
        'lblPart_no
        '
        Me.lblPart_no.Appearance.Options.UseTextOptions = True
        Me.lblPart_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(3, 3)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(94, 19)
        Me.lblPart_no.TabIndex = 4
        Me.lblPart_no.Text = "Artikel:"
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
        'cePart_no
        '
        Me.cePart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cePart_no.Location = New System.Drawing.Point(103, 3)
        Me.cePart_no.Name = "cePart_no"
        Me.cePart_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePart_no.Size = New System.Drawing.Size(384, 20)
        Me.cePart_no.TabIndex = 1
        '
        'ceShow_all_parts
        '
        Me.ceShow_all_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceShow_all_parts.Location = New System.Drawing.Point(103, 28)
        Me.ceShow_all_parts.Name = "ceShow_all_parts"
        Me.ceShow_all_parts.Properties.Caption = ""
        Me.ceShow_all_parts.Size = New System.Drawing.Size(384, 19)
        Me.ceShow_all_parts.TabIndex = 7
        '
        'lblShow_all_parts
        '
        Me.lblShow_all_parts.Appearance.Options.UseTextOptions = True
        Me.lblShow_all_parts.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblShow_all_parts.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblShow_all_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShow_all_parts.Location = New System.Drawing.Point(3, 28)
        Me.lblShow_all_parts.Name = "lblShow_all_parts"
        Me.lblShow_all_parts.Size = New System.Drawing.Size(94, 19)
        Me.lblShow_all_parts.TabIndex = 8
        Me.lblShow_all_parts.Text = "Visa alla artiklar:"
        '
        'btnShow
        '
        Me.btnShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow.Enabled = False
        Me.btnShow.Location = New System.Drawing.Point(902, 53)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(75, 19)
        Me.btnShow.TabIndex = 6
        Me.btnShow.Text = "Visa"
        '
        'bgwLoad_selection
        '
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(904, 503)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Uppdatera"
        '
        'gvPart_setting
        '
        Me.gvPart_setting.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvPart_setting.Appearance.OddRow.Options.UseBackColor = True
        Me.gvPart_setting.GridControl = Me.gcPart_setting
        Me.gvPart_setting.Name = "gvPart_setting"
        Me.gvPart_setting.OptionsView.EnableAppearanceOddRow = True
        Me.gvPart_setting.OptionsView.ShowGroupPanel = False
        '
        'gcPart_setting
        '
        Me.gcPart_setting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPart_setting.Location = New System.Drawing.Point(5, 23)
        Me.gcPart_setting.MainView = Me.gvPart_setting
        Me.gcPart_setting.Name = "gcPart_setting"
        Me.gcPart_setting.Size = New System.Drawing.Size(974, 474)
        Me.gcPart_setting.TabIndex = 1
        Me.gcPart_setting.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPart_setting})
        '
        'gpMachine_setting_grid
        '
        Me.gpMachine_setting_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpMachine_setting_grid.Controls.Add(Me.gcPart_setting)
        Me.gpMachine_setting_grid.Controls.Add(Me.btnUpdate)
        Me.gpMachine_setting_grid.Location = New System.Drawing.Point(12, 118)
        Me.gpMachine_setting_grid.Name = "gpMachine_setting_grid"
        Me.gpMachine_setting_grid.Size = New System.Drawing.Size(984, 531)
        Me.gpMachine_setting_grid.TabIndex = 5
        Me.gpMachine_setting_grid.Text = "Inställningar för urval"
        '
        'frmPart_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.gcSelection)
        Me.Controls.Add(Me.gpMachine_setting_grid)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPart_setting.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmPart_setting"
        Me.Text = "Artikelinställningar"
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelection.ResumeLayout(False)
        Me.tblpSearch.ResumeLayout(False)
        Me.tblpSearch.PerformLayout()
        CType(Me.cePart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceShow_all_parts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPart_setting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPart_setting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpMachine_setting_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpMachine_setting_grid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcSelection As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpSearch As TableLayoutPanel
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePart_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePart_no As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnShow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_selection As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvPart_setting As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcPart_setting As DevExpress.XtraGrid.GridControl
    Friend WithEvents gpMachine_setting_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceShow_all_parts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblShow_all_parts As DevExpress.XtraEditors.LabelControl
End Class
