<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProduction_settings_saved_points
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProduction_settings_saved_points))
        Me.gcProduction_setting_type = New DevExpress.XtraEditors.GroupControl()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.teDescription = New DevExpress.XtraEditors.TextEdit()
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpProduction_settings_saved_point = New DevExpress.XtraTab.XtraTabPage()
        Me.gcProduction_setting_saved_points = New DevExpress.XtraGrid.GridControl()
        Me.gvProduction_setting_saved_points = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcProduciont_settings_saved_point = New DevExpress.XtraEditors.GroupControl()
        Me.btnSearch_order = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpProduction_settings_saved_point = New System.Windows.Forms.TableLayoutPanel()
        Me.lblProduction_settings_saved_points_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_settings_saved_point_timestamp = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_settings_saved_point_note = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_settings_saved_point_machine_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_settings_saved_point_part_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblProduction_settings_saved_point_tool_id = New DevExpress.XtraEditors.LabelControl()
        Me.cbeProduction_settings_save_point_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeMachine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeParts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deTimestamp = New DevExpress.XtraEditors.DateEdit()
        Me.teNote = New DevExpress.XtraEditors.TextEdit()
        Me.glueTools = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnProduction_settings_saved_point_delete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProduction_settings_saved_point_edit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProduction_settings_saved_point_save_new = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProduction_settings_saved_point_save = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpProduction_setting_type = New DevExpress.XtraTab.XtraTabPage()
        Me.gcProduction_settings_saved_point_types = New DevExpress.XtraGrid.GridControl()
        Me.gvProduction_settings_saved_point_types = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_production_settings_saved_point_types = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_production_settings_saved_points = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_other_data = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcProduction_setting_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProduction_setting_type.SuspendLayout()
        CType(Me.teDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        Me.xtpProduction_settings_saved_point.SuspendLayout()
        CType(Me.gcProduction_setting_saved_points, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProduction_setting_saved_points, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProduciont_settings_saved_point, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProduciont_settings_saved_point.SuspendLayout()
        Me.tblpProduction_settings_saved_point.SuspendLayout()
        CType(Me.cbeProduction_settings_save_point_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeMachine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeParts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTimestamp.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTimestamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.glueTools.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpProduction_setting_type.SuspendLayout()
        CType(Me.gcProduction_settings_saved_point_types, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProduction_settings_saved_point_types, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcProduction_setting_type
        '
        Me.gcProduction_setting_type.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProduction_setting_type.Controls.Add(Me.btnDelete)
        Me.gcProduction_setting_type.Controls.Add(Me.btnEdit)
        Me.gcProduction_setting_type.Controls.Add(Me.btnSave_new)
        Me.gcProduction_setting_type.Controls.Add(Me.btnSave)
        Me.gcProduction_setting_type.Controls.Add(Me.lblDescription)
        Me.gcProduction_setting_type.Controls.Add(Me.teDescription)
        Me.gcProduction_setting_type.Location = New System.Drawing.Point(3, 3)
        Me.gcProduction_setting_type.Name = "gcProduction_setting_type"
        Me.gcProduction_setting_type.Size = New System.Drawing.Size(996, 74)
        Me.gcProduction_setting_type.TabIndex = 0
        Me.gcProduction_setting_type.Text = "Typ"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(8, 46)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Ta bort"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(754, 46)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 4
        Me.btnEdit.Text = "Redigera"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(835, 46)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 3
        Me.btnSave_new.Text = "Spara ny"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(916, 46)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Spara"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(79, 23)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(54, 13)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "Beskrivning"
        '
        'teDescription
        '
        Me.teDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.teDescription.Location = New System.Drawing.Point(139, 20)
        Me.teDescription.Name = "teDescription"
        Me.teDescription.Size = New System.Drawing.Size(852, 20)
        Me.teDescription.TabIndex = 0
        '
        'xtcMain
        '
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(0, 0)
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpProduction_settings_saved_point
        Me.xtcMain.Size = New System.Drawing.Size(1008, 729)
        Me.xtcMain.TabIndex = 1
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpProduction_setting_type, Me.xtpProduction_settings_saved_point})
        '
        'xtpProduction_settings_saved_point
        '
        Me.xtpProduction_settings_saved_point.Controls.Add(Me.gcProduction_setting_saved_points)
        Me.xtpProduction_settings_saved_point.Controls.Add(Me.gcProduciont_settings_saved_point)
        Me.xtpProduction_settings_saved_point.Name = "xtpProduction_settings_saved_point"
        Me.xtpProduction_settings_saved_point.Size = New System.Drawing.Size(1006, 704)
        Me.xtpProduction_settings_saved_point.Text = "Sparade punkter"
        '
        'gcProduction_setting_saved_points
        '
        Me.gcProduction_setting_saved_points.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProduction_setting_saved_points.Location = New System.Drawing.Point(3, 159)
        Me.gcProduction_setting_saved_points.MainView = Me.gvProduction_setting_saved_points
        Me.gcProduction_setting_saved_points.Name = "gcProduction_setting_saved_points"
        Me.gcProduction_setting_saved_points.Size = New System.Drawing.Size(996, 539)
        Me.gcProduction_setting_saved_points.TabIndex = 1
        Me.gcProduction_setting_saved_points.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProduction_setting_saved_points})
        '
        'gvProduction_setting_saved_points
        '
        Me.gvProduction_setting_saved_points.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvProduction_setting_saved_points.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProduction_setting_saved_points.GridControl = Me.gcProduction_setting_saved_points
        Me.gvProduction_setting_saved_points.Name = "gvProduction_setting_saved_points"
        Me.gvProduction_setting_saved_points.OptionsBehavior.Editable = False
        Me.gvProduction_setting_saved_points.OptionsView.EnableAppearanceOddRow = True
        Me.gvProduction_setting_saved_points.OptionsView.ShowGroupPanel = False
        '
        'gcProduciont_settings_saved_point
        '
        Me.gcProduciont_settings_saved_point.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProduciont_settings_saved_point.Controls.Add(Me.btnSearch_order)
        Me.gcProduciont_settings_saved_point.Controls.Add(Me.tblpProduction_settings_saved_point)
        Me.gcProduciont_settings_saved_point.Controls.Add(Me.btnProduction_settings_saved_point_delete)
        Me.gcProduciont_settings_saved_point.Controls.Add(Me.btnProduction_settings_saved_point_edit)
        Me.gcProduciont_settings_saved_point.Controls.Add(Me.btnProduction_settings_saved_point_save_new)
        Me.gcProduciont_settings_saved_point.Controls.Add(Me.btnProduction_settings_saved_point_save)
        Me.gcProduciont_settings_saved_point.Location = New System.Drawing.Point(3, 3)
        Me.gcProduciont_settings_saved_point.Name = "gcProduciont_settings_saved_point"
        Me.gcProduciont_settings_saved_point.Size = New System.Drawing.Size(996, 150)
        Me.gcProduciont_settings_saved_point.TabIndex = 0
        Me.gcProduciont_settings_saved_point.Text = "Spara punkt"
        '
        'btnSearch_order
        '
        Me.btnSearch_order.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_order.Location = New System.Drawing.Point(674, 122)
        Me.btnSearch_order.Name = "btnSearch_order"
        Me.btnSearch_order.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_order.TabIndex = 7
        Me.btnSearch_order.Text = "Sök order"
        '
        'tblpProduction_settings_saved_point
        '
        Me.tblpProduction_settings_saved_point.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpProduction_settings_saved_point.ColumnCount = 4
        Me.tblpProduction_settings_saved_point.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpProduction_settings_saved_point.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpProduction_settings_saved_point.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpProduction_settings_saved_point.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.lblProduction_settings_saved_points_type, 0, 0)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.lblProduction_settings_saved_point_timestamp, 0, 1)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.lblProduction_settings_saved_point_note, 0, 2)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.lblProduction_settings_saved_point_machine_id, 2, 0)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.lblProduction_settings_saved_point_part_no, 2, 1)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.lblProduction_settings_saved_point_tool_id, 2, 2)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.cbeProduction_settings_save_point_type, 1, 0)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.cbeMachine_id, 3, 0)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.cbeParts, 3, 1)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.deTimestamp, 1, 1)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.teNote, 1, 2)
        Me.tblpProduction_settings_saved_point.Controls.Add(Me.glueTools, 3, 2)
        Me.tblpProduction_settings_saved_point.Location = New System.Drawing.Point(5, 23)
        Me.tblpProduction_settings_saved_point.Name = "tblpProduction_settings_saved_point"
        Me.tblpProduction_settings_saved_point.RowCount = 4
        Me.tblpProduction_settings_saved_point.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProduction_settings_saved_point.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProduction_settings_saved_point.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProduction_settings_saved_point.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpProduction_settings_saved_point.Size = New System.Drawing.Size(986, 95)
        Me.tblpProduction_settings_saved_point.TabIndex = 4
        '
        'lblProduction_settings_saved_points_type
        '
        Me.lblProduction_settings_saved_points_type.Appearance.Options.UseTextOptions = True
        Me.lblProduction_settings_saved_points_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_settings_saved_points_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_settings_saved_points_type.Location = New System.Drawing.Point(3, 3)
        Me.lblProduction_settings_saved_points_type.Name = "lblProduction_settings_saved_points_type"
        Me.lblProduction_settings_saved_points_type.Size = New System.Drawing.Size(94, 24)
        Me.lblProduction_settings_saved_points_type.TabIndex = 0
        Me.lblProduction_settings_saved_points_type.Text = "Typ"
        '
        'lblProduction_settings_saved_point_timestamp
        '
        Me.lblProduction_settings_saved_point_timestamp.Appearance.Options.UseTextOptions = True
        Me.lblProduction_settings_saved_point_timestamp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_settings_saved_point_timestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_settings_saved_point_timestamp.Location = New System.Drawing.Point(3, 33)
        Me.lblProduction_settings_saved_point_timestamp.Name = "lblProduction_settings_saved_point_timestamp"
        Me.lblProduction_settings_saved_point_timestamp.Size = New System.Drawing.Size(94, 24)
        Me.lblProduction_settings_saved_point_timestamp.TabIndex = 1
        Me.lblProduction_settings_saved_point_timestamp.Text = "Tidpunkt"
        '
        'lblProduction_settings_saved_point_note
        '
        Me.lblProduction_settings_saved_point_note.Appearance.Options.UseTextOptions = True
        Me.lblProduction_settings_saved_point_note.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_settings_saved_point_note.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_settings_saved_point_note.Location = New System.Drawing.Point(3, 63)
        Me.lblProduction_settings_saved_point_note.Name = "lblProduction_settings_saved_point_note"
        Me.lblProduction_settings_saved_point_note.Size = New System.Drawing.Size(94, 24)
        Me.lblProduction_settings_saved_point_note.TabIndex = 2
        Me.lblProduction_settings_saved_point_note.Text = "Anteckning"
        '
        'lblProduction_settings_saved_point_machine_id
        '
        Me.lblProduction_settings_saved_point_machine_id.Appearance.Options.UseTextOptions = True
        Me.lblProduction_settings_saved_point_machine_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_settings_saved_point_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_settings_saved_point_machine_id.Location = New System.Drawing.Point(496, 3)
        Me.lblProduction_settings_saved_point_machine_id.Name = "lblProduction_settings_saved_point_machine_id"
        Me.lblProduction_settings_saved_point_machine_id.Size = New System.Drawing.Size(94, 24)
        Me.lblProduction_settings_saved_point_machine_id.TabIndex = 3
        Me.lblProduction_settings_saved_point_machine_id.Text = "Maskin"
        '
        'lblProduction_settings_saved_point_part_no
        '
        Me.lblProduction_settings_saved_point_part_no.Appearance.Options.UseTextOptions = True
        Me.lblProduction_settings_saved_point_part_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_settings_saved_point_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_settings_saved_point_part_no.Location = New System.Drawing.Point(496, 33)
        Me.lblProduction_settings_saved_point_part_no.Name = "lblProduction_settings_saved_point_part_no"
        Me.lblProduction_settings_saved_point_part_no.Size = New System.Drawing.Size(94, 24)
        Me.lblProduction_settings_saved_point_part_no.TabIndex = 4
        Me.lblProduction_settings_saved_point_part_no.Text = "Artikel"
        '
        'lblProduction_settings_saved_point_tool_id
        '
        Me.lblProduction_settings_saved_point_tool_id.Appearance.Options.UseTextOptions = True
        Me.lblProduction_settings_saved_point_tool_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProduction_settings_saved_point_tool_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProduction_settings_saved_point_tool_id.Location = New System.Drawing.Point(496, 63)
        Me.lblProduction_settings_saved_point_tool_id.Name = "lblProduction_settings_saved_point_tool_id"
        Me.lblProduction_settings_saved_point_tool_id.Size = New System.Drawing.Size(94, 24)
        Me.lblProduction_settings_saved_point_tool_id.TabIndex = 5
        Me.lblProduction_settings_saved_point_tool_id.Text = "Verktyg"
        '
        'cbeProduction_settings_save_point_type
        '
        Me.cbeProduction_settings_save_point_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeProduction_settings_save_point_type.Location = New System.Drawing.Point(103, 3)
        Me.cbeProduction_settings_save_point_type.Name = "cbeProduction_settings_save_point_type"
        Me.cbeProduction_settings_save_point_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeProduction_settings_save_point_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeProduction_settings_save_point_type.Size = New System.Drawing.Size(387, 20)
        Me.cbeProduction_settings_save_point_type.TabIndex = 7
        '
        'cbeMachine_id
        '
        Me.cbeMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMachine_id.Location = New System.Drawing.Point(596, 3)
        Me.cbeMachine_id.Name = "cbeMachine_id"
        Me.cbeMachine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachine_id.Size = New System.Drawing.Size(387, 20)
        Me.cbeMachine_id.TabIndex = 8
        '
        'cbeParts
        '
        Me.cbeParts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeParts.Location = New System.Drawing.Point(596, 33)
        Me.cbeParts.Name = "cbeParts"
        Me.cbeParts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeParts.Size = New System.Drawing.Size(387, 20)
        Me.cbeParts.TabIndex = 9
        '
        'deTimestamp
        '
        Me.deTimestamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deTimestamp.EditValue = New Date(2019, 5, 29, 11, 0, 0, 0)
        Me.deTimestamp.Location = New System.Drawing.Point(103, 33)
        Me.deTimestamp.Name = "deTimestamp"
        Me.deTimestamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTimestamp.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.deTimestamp.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTimestamp.Properties.CalendarTimeProperties.Mask.EditMask = "G"
        Me.deTimestamp.Properties.CalendarTimeProperties.Mask.UseMaskAsDisplayFormat = True
        Me.deTimestamp.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deTimestamp.Properties.DisplayFormat.FormatString = "G"
        Me.deTimestamp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTimestamp.Properties.EditFormat.FormatString = "G"
        Me.deTimestamp.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTimestamp.Properties.Mask.EditMask = "G"
        Me.deTimestamp.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deTimestamp.Size = New System.Drawing.Size(387, 20)
        Me.deTimestamp.TabIndex = 12
        '
        'teNote
        '
        Me.teNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teNote.Location = New System.Drawing.Point(103, 63)
        Me.teNote.Name = "teNote"
        Me.teNote.Size = New System.Drawing.Size(387, 20)
        Me.teNote.TabIndex = 13
        '
        'glueTools
        '
        Me.glueTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.glueTools.Location = New System.Drawing.Point(596, 63)
        Me.glueTools.Name = "glueTools"
        Me.glueTools.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.glueTools.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.glueTools.Size = New System.Drawing.Size(387, 20)
        Me.glueTools.TabIndex = 14
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'btnProduction_settings_saved_point_delete
        '
        Me.btnProduction_settings_saved_point_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProduction_settings_saved_point_delete.Location = New System.Drawing.Point(5, 122)
        Me.btnProduction_settings_saved_point_delete.Name = "btnProduction_settings_saved_point_delete"
        Me.btnProduction_settings_saved_point_delete.Size = New System.Drawing.Size(75, 23)
        Me.btnProduction_settings_saved_point_delete.TabIndex = 3
        Me.btnProduction_settings_saved_point_delete.Text = "Ta bort"
        '
        'btnProduction_settings_saved_point_edit
        '
        Me.btnProduction_settings_saved_point_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProduction_settings_saved_point_edit.Location = New System.Drawing.Point(755, 122)
        Me.btnProduction_settings_saved_point_edit.Name = "btnProduction_settings_saved_point_edit"
        Me.btnProduction_settings_saved_point_edit.Size = New System.Drawing.Size(75, 23)
        Me.btnProduction_settings_saved_point_edit.TabIndex = 2
        Me.btnProduction_settings_saved_point_edit.Text = "Redigera"
        '
        'btnProduction_settings_saved_point_save_new
        '
        Me.btnProduction_settings_saved_point_save_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProduction_settings_saved_point_save_new.Location = New System.Drawing.Point(836, 122)
        Me.btnProduction_settings_saved_point_save_new.Name = "btnProduction_settings_saved_point_save_new"
        Me.btnProduction_settings_saved_point_save_new.Size = New System.Drawing.Size(75, 23)
        Me.btnProduction_settings_saved_point_save_new.TabIndex = 1
        Me.btnProduction_settings_saved_point_save_new.Text = "Spara ny"
        '
        'btnProduction_settings_saved_point_save
        '
        Me.btnProduction_settings_saved_point_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProduction_settings_saved_point_save.Location = New System.Drawing.Point(917, 122)
        Me.btnProduction_settings_saved_point_save.Name = "btnProduction_settings_saved_point_save"
        Me.btnProduction_settings_saved_point_save.Size = New System.Drawing.Size(75, 23)
        Me.btnProduction_settings_saved_point_save.TabIndex = 0
        Me.btnProduction_settings_saved_point_save.Text = "Spara"
        '
        'xtpProduction_setting_type
        '
        Me.xtpProduction_setting_type.Controls.Add(Me.gcProduction_settings_saved_point_types)
        Me.xtpProduction_setting_type.Controls.Add(Me.gcProduction_setting_type)
        Me.xtpProduction_setting_type.Name = "xtpProduction_setting_type"
        Me.xtpProduction_setting_type.Size = New System.Drawing.Size(1006, 704)
        Me.xtpProduction_setting_type.Text = "Typer"
        '
        'gcProduction_settings_saved_point_types
        '
        Me.gcProduction_settings_saved_point_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProduction_settings_saved_point_types.Location = New System.Drawing.Point(3, 83)
        Me.gcProduction_settings_saved_point_types.MainView = Me.gvProduction_settings_saved_point_types
        Me.gcProduction_settings_saved_point_types.Name = "gcProduction_settings_saved_point_types"
        Me.gcProduction_settings_saved_point_types.Size = New System.Drawing.Size(996, 615)
        Me.gcProduction_settings_saved_point_types.TabIndex = 1
        Me.gcProduction_settings_saved_point_types.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProduction_settings_saved_point_types})
        '
        'gvProduction_settings_saved_point_types
        '
        Me.gvProduction_settings_saved_point_types.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvProduction_settings_saved_point_types.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProduction_settings_saved_point_types.GridControl = Me.gcProduction_settings_saved_point_types
        Me.gvProduction_settings_saved_point_types.Name = "gvProduction_settings_saved_point_types"
        Me.gvProduction_settings_saved_point_types.OptionsBehavior.Editable = False
        Me.gvProduction_settings_saved_point_types.OptionsView.EnableAppearanceOddRow = True
        Me.gvProduction_settings_saved_point_types.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_production_settings_saved_point_types
        '
        '
        'bgwLoad_production_settings_saved_points
        '
        '
        'bgwLoad_other_data
        '
        '
        'frmProduction_settings_saved_points
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.xtcMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmProduction_settings_saved_points.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmProduction_settings_saved_points"
        Me.Text = "Spara punkter"
        CType(Me.gcProduction_setting_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcProduction_setting_type.ResumeLayout(False)
        Me.gcProduction_setting_type.PerformLayout()
        CType(Me.teDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        Me.xtpProduction_settings_saved_point.ResumeLayout(False)
        CType(Me.gcProduction_setting_saved_points, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProduction_setting_saved_points, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProduciont_settings_saved_point, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcProduciont_settings_saved_point.ResumeLayout(False)
        Me.tblpProduction_settings_saved_point.ResumeLayout(False)
        Me.tblpProduction_settings_saved_point.PerformLayout()
        CType(Me.cbeProduction_settings_save_point_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeMachine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeParts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTimestamp.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTimestamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.glueTools.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpProduction_setting_type.ResumeLayout(False)
        CType(Me.gcProduction_settings_saved_point_types, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProduction_settings_saved_point_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcProduction_setting_type As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xtcMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpProduction_setting_type As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpProduction_settings_saved_point As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcProduction_settings_saved_point_types As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProduction_settings_saved_point_types As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcProduction_setting_saved_points As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProduction_setting_saved_points As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcProduciont_settings_saved_point As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpProduction_settings_saved_point As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblProduction_settings_saved_points_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_settings_saved_point_timestamp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_settings_saved_point_note As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_settings_saved_point_machine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_settings_saved_point_part_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProduction_settings_saved_point_tool_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnProduction_settings_saved_point_delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProduction_settings_saved_point_edit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProduction_settings_saved_point_save_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProduction_settings_saved_point_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbeProduction_settings_save_point_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeMachine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeParts As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deTimestamp As DevExpress.XtraEditors.DateEdit
    Friend WithEvents teNote As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bgwLoad_production_settings_saved_point_types As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_production_settings_saved_points As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_other_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnSearch_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents glueTools As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
