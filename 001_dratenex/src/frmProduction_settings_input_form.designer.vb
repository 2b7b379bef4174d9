<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProduction_settings_input_form
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProduction_settings_input_form))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeInput_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.teMachine_id = New DevExpress.XtraEditors.TextEdit()
        Me.teTool_id = New DevExpress.XtraEditors.TextEdit()
        Me.tePart_no = New DevExpress.XtraEditors.TextEdit()
        Me.lblInput_group_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_id_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool_id_label = New DevExpress.XtraEditors.LabelControl()
        Me.cbePart_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.gcSettings = New DevExpress.XtraGrid.GridControl()
        Me.gvSettings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRow_up = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRow_down = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_input_groups = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_settings = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_part_types = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.cbeInput_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teMachine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teTool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbePart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.AutoSize = True
        Me.tblpMain.ColumnCount = 5
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnSearch, 4, 2)
        Me.tblpMain.Controls.Add(Me.cbeInput_group, 3, 1)
        Me.tblpMain.Controls.Add(Me.teMachine_id, 3, 0)
        Me.tblpMain.Controls.Add(Me.teTool_id, 1, 2)
        Me.tblpMain.Controls.Add(Me.tePart_no, 1, 0)
        Me.tblpMain.Controls.Add(Me.lblInput_group_label, 2, 1)
        Me.tblpMain.Controls.Add(Me.lblMachine_id_label, 2, 0)
        Me.tblpMain.Controls.Add(Me.lblPart_no_label, 0, 0)
        Me.tblpMain.Controls.Add(Me.lblTool_id_label, 0, 2)
        Me.tblpMain.Controls.Add(Me.cbePart_type, 1, 1)
        Me.tblpMain.Controls.Add(Me.lblPart_type, 0, 1)
        Me.tblpMain.Controls.Add(Me.btnClose, 0, 5)
        Me.tblpMain.Controls.Add(Me.btnUpdate, 4, 5)
        Me.tblpMain.Controls.Add(Me.gcSettings, 0, 4)
        Me.tblpMain.Controls.Add(Me.btnRow_up, 2, 5)
        Me.tblpMain.Controls.Add(Me.btnRow_down, 2, 6)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 7
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1008, 661)
        Me.tblpMain.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSearch.Location = New System.Drawing.Point(911, 63)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(94, 22)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Visa"
        '
        'cbeInput_group
        '
        Me.tblpMain.SetColumnSpan(Me.cbeInput_group, 2)
        Me.cbeInput_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeInput_group.Location = New System.Drawing.Point(557, 33)
        Me.cbeInput_group.Name = "cbeInput_group"
        Me.cbeInput_group.Properties.AutoHeight = False
        Me.cbeInput_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeInput_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeInput_group.Size = New System.Drawing.Size(448, 24)
        Me.cbeInput_group.TabIndex = 4
        '
        'teMachine_id
        '
        Me.tblpMain.SetColumnSpan(Me.teMachine_id, 2)
        Me.teMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teMachine_id.Location = New System.Drawing.Point(557, 3)
        Me.teMachine_id.Name = "teMachine_id"
        Me.teMachine_id.Properties.AutoHeight = False
        Me.teMachine_id.Size = New System.Drawing.Size(448, 24)
        Me.teMachine_id.TabIndex = 3
        '
        'teTool_id
        '
        Me.teTool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teTool_id.Location = New System.Drawing.Point(103, 63)
        Me.teTool_id.Name = "teTool_id"
        Me.teTool_id.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teTool_id.Properties.Appearance.Options.UseFont = True
        Me.teTool_id.Size = New System.Drawing.Size(348, 26)
        Me.teTool_id.TabIndex = 2
        '
        'tePart_no
        '
        Me.tePart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tePart_no.Location = New System.Drawing.Point(103, 3)
        Me.tePart_no.Name = "tePart_no"
        Me.tePart_no.Properties.AutoHeight = False
        Me.tePart_no.Size = New System.Drawing.Size(348, 24)
        Me.tePart_no.TabIndex = 1
        '
        'lblInput_group_label
        '
        Me.lblInput_group_label.Appearance.Options.UseTextOptions = True
        Me.lblInput_group_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInput_group_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInput_group_label.Location = New System.Drawing.Point(457, 33)
        Me.lblInput_group_label.Name = "lblInput_group_label"
        Me.lblInput_group_label.Size = New System.Drawing.Size(94, 24)
        Me.lblInput_group_label.TabIndex = 8
        Me.lblInput_group_label.Text = "Inmatningsgrupp:"
        '
        'lblMachine_id_label
        '
        Me.lblMachine_id_label.Appearance.Options.UseTextOptions = True
        Me.lblMachine_id_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_id_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id_label.Location = New System.Drawing.Point(457, 3)
        Me.lblMachine_id_label.Name = "lblMachine_id_label"
        Me.lblMachine_id_label.Size = New System.Drawing.Size(94, 24)
        Me.lblMachine_id_label.TabIndex = 7
        Me.lblMachine_id_label.Text = "Maskin:"
        '
        'lblPart_no_label
        '
        Me.lblPart_no_label.Appearance.Options.UseTextOptions = True
        Me.lblPart_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no_label.Location = New System.Drawing.Point(3, 3)
        Me.lblPart_no_label.Name = "lblPart_no_label"
        Me.lblPart_no_label.Size = New System.Drawing.Size(94, 24)
        Me.lblPart_no_label.TabIndex = 5
        Me.lblPart_no_label.Text = "Artikel:"
        '
        'lblTool_id_label
        '
        Me.lblTool_id_label.Appearance.Options.UseTextOptions = True
        Me.lblTool_id_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_id_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool_id_label.Location = New System.Drawing.Point(3, 63)
        Me.lblTool_id_label.Name = "lblTool_id_label"
        Me.lblTool_id_label.Size = New System.Drawing.Size(94, 22)
        Me.lblTool_id_label.TabIndex = 6
        Me.lblTool_id_label.Text = "Verktyg:"
        '
        'cbePart_type
        '
        Me.cbePart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbePart_type.Location = New System.Drawing.Point(103, 33)
        Me.cbePart_type.Name = "cbePart_type"
        Me.cbePart_type.Properties.AutoHeight = False
        Me.cbePart_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbePart_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbePart_type.Size = New System.Drawing.Size(348, 24)
        Me.cbePart_type.TabIndex = 9
        '
        'lblPart_type
        '
        Me.lblPart_type.Appearance.Options.UseTextOptions = True
        Me.lblPart_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(3, 33)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(94, 24)
        Me.lblPart_type.TabIndex = 10
        Me.lblPart_type.Text = "Artikeltyp:"
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(3, 634)
        Me.btnClose.Name = "btnClose"
        Me.tblpMain.SetRowSpan(Me.btnClose, 2)
        Me.btnClose.Size = New System.Drawing.Size(94, 24)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Stäng"
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.Location = New System.Drawing.Point(911, 634)
        Me.btnUpdate.Name = "btnUpdate"
        Me.tblpMain.SetRowSpan(Me.btnUpdate, 2)
        Me.btnUpdate.Size = New System.Drawing.Size(94, 24)
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.Text = "Uppdatera"
        '
        'gcSettings
        '
        Me.tblpMain.SetColumnSpan(Me.gcSettings, 5)
        Me.gcSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSettings.Location = New System.Drawing.Point(3, 106)
        Me.gcSettings.MainView = Me.gvSettings
        Me.gcSettings.Name = "gcSettings"
        Me.gcSettings.Size = New System.Drawing.Size(1002, 522)
        Me.gcSettings.TabIndex = 0
        Me.gcSettings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSettings})
        '
        'gvSettings
        '
        Me.gvSettings.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSettings.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSettings.GridControl = Me.gcSettings
        Me.gvSettings.Name = "gvSettings"
        Me.gvSettings.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvSettings.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvSettings.OptionsLayout.Columns.StoreAppearance = True
        Me.gvSettings.OptionsLayout.StoreAllOptions = True
        Me.gvSettings.OptionsLayout.StoreAppearance = True
        Me.gvSettings.OptionsLayout.StoreFormatRules = True
        Me.gvSettings.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSettings.OptionsView.EnableAppearanceOddRow = True
        Me.gvSettings.OptionsView.RowAutoHeight = True
        Me.gvSettings.OptionsView.ShowGroupPanel = False
        '
        'btnRow_up
        '
        Me.btnRow_up.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRow_up.ImageOptions.Image = CType(resources.GetObject("btnRow_up.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRow_up.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRow_up.Location = New System.Drawing.Point(457, 634)
        Me.btnRow_up.Name = "btnRow_up"
        Me.btnRow_up.Size = New System.Drawing.Size(94, 9)
        Me.btnRow_up.TabIndex = 11
        Me.btnRow_up.Visible = False
        '
        'btnRow_down
        '
        Me.btnRow_down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRow_down.ImageOptions.Image = CType(resources.GetObject("btnRow_down.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRow_down.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRow_down.Location = New System.Drawing.Point(457, 649)
        Me.btnRow_down.Name = "btnRow_down"
        Me.btnRow_down.Size = New System.Drawing.Size(94, 9)
        Me.btnRow_down.TabIndex = 12
        Me.btnRow_down.Visible = False
        '
        'frmProduction_settings_input_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmProduction_settings_input_form.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmProduction_settings_input_form"
        Me.Text = "Produktionsinställningar"
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.cbeInput_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMachine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teTool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbePart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents gcSettings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSettings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tePart_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teTool_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teMachine_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbeInput_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPart_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool_id_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_id_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInput_group_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_input_groups As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbePart_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_part_types As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnRow_up As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRow_down As DevExpress.XtraEditors.SimpleButton
End Class
