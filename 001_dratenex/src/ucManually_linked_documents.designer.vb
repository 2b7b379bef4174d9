<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucManually_linked_documents
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucManually_linked_documents))
        Me.groupManually_linked_documents = New DevExpress.XtraEditors.GroupControl()
        Me.gcMan_linked_doc = New DevExpress.XtraGrid.GridControl()
        Me.gvMan_linked_documents = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.lblWeb_adress = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblDepartment_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblZone = New DevExpress.XtraEditors.LabelControl()
        Me.lblCategory = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.meDocument_description = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDocument_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblPath = New DevExpress.XtraEditors.LabelControl()
        Me.meDocument_link = New DevExpress.XtraEditors.MemoEdit()
        Me.btnFile_selection = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTool = New DevExpress.XtraEditors.LabelControl()
        Me.gleTool_id = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ccbMachines = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbDepartments = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbZone = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbCategory = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ccbPart_no = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.lblNotify_on_change = New System.Windows.Forms.Label()
        Me.ceNotify_on_change = New DevExpress.XtraEditors.CheckEdit()
        Me.meWeb_adress = New DevExpress.XtraEditors.MemoEdit()
        Me.lblFrom_date = New DevExpress.XtraEditors.LabelControl()
        Me.dtFrom_date = New DevExpress.XtraEditors.DateEdit()
        Me.lblTo_date = New DevExpress.XtraEditors.LabelControl()
        Me.dtTo_date = New DevExpress.XtraEditors.DateEdit()
        Me.ccbPart_type = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.ceWildcard = New DevExpress.XtraEditors.CheckEdit()
        Me.lblWildcard = New DevExpress.XtraEditors.LabelControl()
        Me.lblView_order = New DevExpress.XtraEditors.LabelControl()
        Me.txtView_order = New DevExpress.XtraEditors.TextEdit()
        Me.lblDocument_group = New DevExpress.XtraEditors.LabelControl()
        Me.ccbDocument_group = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ofDialog = New System.Windows.Forms.OpenFileDialog()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.groupManually_linked_documents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupManually_linked_documents.SuspendLayout()
        CType(Me.gcMan_linked_doc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMan_linked_documents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        CType(Me.meDocument_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meDocument_link.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gleTool_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbMachines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbDepartments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbZone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbPart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNotify_on_change.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meWeb_adress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFrom_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFrom_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTo_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTo_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbPart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceWildcard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtView_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbDocument_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupManually_linked_documents
        '
        Me.groupManually_linked_documents.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupManually_linked_documents.Controls.Add(Me.gcMan_linked_doc)
        Me.groupManually_linked_documents.Controls.Add(Me.tlpMain)
        Me.groupManually_linked_documents.Location = New System.Drawing.Point(3, 50)
        Me.groupManually_linked_documents.Name = "groupManually_linked_documents"
        Me.groupManually_linked_documents.Size = New System.Drawing.Size(922, 500)
        Me.groupManually_linked_documents.TabIndex = 6
        Me.groupManually_linked_documents.Text = "groupManually_linked_documents"
        '
        'gcMan_linked_doc
        '
        Me.gcMan_linked_doc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMan_linked_doc.Location = New System.Drawing.Point(5, 274)
        Me.gcMan_linked_doc.MainView = Me.gvMan_linked_documents
        Me.gcMan_linked_doc.Name = "gcMan_linked_doc"
        Me.gcMan_linked_doc.Size = New System.Drawing.Size(911, 221)
        Me.gcMan_linked_doc.TabIndex = 10
        Me.gcMan_linked_doc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMan_linked_documents})
        '
        'gvMan_linked_documents
        '
        Me.gvMan_linked_documents.GridControl = Me.gcMan_linked_doc
        Me.gvMan_linked_documents.Name = "gvMan_linked_documents"
        Me.gvMan_linked_documents.OptionsBehavior.Editable = False
        Me.gvMan_linked_documents.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvMan_linked_documents.OptionsLayout.Columns.StoreAppearance = True
        Me.gvMan_linked_documents.OptionsLayout.StoreAllOptions = True
        Me.gvMan_linked_documents.OptionsLayout.StoreAppearance = True
        Me.gvMan_linked_documents.OptionsLayout.StoreFormatRules = True
        Me.gvMan_linked_documents.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvMan_linked_documents.OptionsSelection.MultiSelect = True
        Me.gvMan_linked_documents.OptionsView.ColumnAutoWidth = False
        Me.gvMan_linked_documents.OptionsView.ShowGroupPanel = False
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.ColumnCount = 6
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.tlpMain.Controls.Add(Me.lblWeb_adress, 0, 5)
        Me.tlpMain.Controls.Add(Me.lblMachine_id, 0, 0)
        Me.tlpMain.Controls.Add(Me.lblDepartment_id, 0, 1)
        Me.tlpMain.Controls.Add(Me.lblZone, 0, 2)
        Me.tlpMain.Controls.Add(Me.lblCategory, 0, 3)
        Me.tlpMain.Controls.Add(Me.lblPart_no, 3, 0)
        Me.tlpMain.Controls.Add(Me.meDocument_description, 4, 1)
        Me.tlpMain.Controls.Add(Me.lblDocument_description, 3, 1)
        Me.tlpMain.Controls.Add(Me.lblPath, 3, 3)
        Me.tlpMain.Controls.Add(Me.meDocument_link, 4, 3)
        Me.tlpMain.Controls.Add(Me.btnFile_selection, 5, 3)
        Me.tlpMain.Controls.Add(Me.lblTool, 3, 2)
        Me.tlpMain.Controls.Add(Me.gleTool_id, 4, 2)
        Me.tlpMain.Controls.Add(Me.ccbMachines, 1, 0)
        Me.tlpMain.Controls.Add(Me.ccbDepartments, 1, 1)
        Me.tlpMain.Controls.Add(Me.ccbZone, 1, 2)
        Me.tlpMain.Controls.Add(Me.ccbCategory, 1, 3)
        Me.tlpMain.Controls.Add(Me.ccbPart_no, 4, 0)
        Me.tlpMain.Controls.Add(Me.lblNotify_on_change, 2, 4)
        Me.tlpMain.Controls.Add(Me.ceNotify_on_change, 4, 4)
        Me.tlpMain.Controls.Add(Me.meWeb_adress, 1, 5)
        Me.tlpMain.Controls.Add(Me.lblFrom_date, 0, 6)
        Me.tlpMain.Controls.Add(Me.dtFrom_date, 1, 6)
        Me.tlpMain.Controls.Add(Me.lblTo_date, 0, 7)
        Me.tlpMain.Controls.Add(Me.dtTo_date, 1, 7)
        Me.tlpMain.Controls.Add(Me.ccbPart_type, 1, 4)
        Me.tlpMain.Controls.Add(Me.lblPart_type, 0, 4)
        Me.tlpMain.Controls.Add(Me.ceWildcard, 4, 6)
        Me.tlpMain.Controls.Add(Me.lblWildcard, 3, 6)
        Me.tlpMain.Controls.Add(Me.lblView_order, 3, 7)
        Me.tlpMain.Controls.Add(Me.txtView_order, 4, 7)
        Me.tlpMain.Controls.Add(Me.lblDocument_group, 0, 8)
        Me.tlpMain.Controls.Add(Me.ccbDocument_group, 1, 8)
        Me.tlpMain.Location = New System.Drawing.Point(0, 23)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 10
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.Size = New System.Drawing.Size(915, 245)
        Me.tlpMain.TabIndex = 9
        '
        'lblWeb_adress
        '
        Me.lblWeb_adress.Appearance.Options.UseTextOptions = True
        Me.lblWeb_adress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblWeb_adress.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblWeb_adress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWeb_adress.Location = New System.Drawing.Point(3, 128)
        Me.lblWeb_adress.Name = "lblWeb_adress"
        Me.lblWeb_adress.Size = New System.Drawing.Size(94, 19)
        Me.lblWeb_adress.TabIndex = 27
        Me.lblWeb_adress.Text = "Webadress"
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Appearance.Options.UseTextOptions = True
        Me.lblMachine_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_id.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(3, 3)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(94, 19)
        Me.lblMachine_id.TabIndex = 1
        Me.lblMachine_id.Text = "Machine ID"
        '
        'lblDepartment_id
        '
        Me.lblDepartment_id.Appearance.Options.UseTextOptions = True
        Me.lblDepartment_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDepartment_id.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDepartment_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDepartment_id.Location = New System.Drawing.Point(3, 28)
        Me.lblDepartment_id.Name = "lblDepartment_id"
        Me.lblDepartment_id.Size = New System.Drawing.Size(94, 19)
        Me.lblDepartment_id.TabIndex = 3
        Me.lblDepartment_id.Text = "Department"
        '
        'lblZone
        '
        Me.lblZone.Appearance.Options.UseTextOptions = True
        Me.lblZone.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblZone.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblZone.Location = New System.Drawing.Point(3, 53)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(94, 19)
        Me.lblZone.TabIndex = 4
        Me.lblZone.Text = "Zone"
        '
        'lblCategory
        '
        Me.lblCategory.Appearance.Options.UseTextOptions = True
        Me.lblCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCategory.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCategory.Location = New System.Drawing.Point(3, 78)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(94, 19)
        Me.lblCategory.TabIndex = 6
        Me.lblCategory.Text = "Category"
        '
        'lblPart_no
        '
        Me.lblPart_no.Appearance.Options.UseTextOptions = True
        Me.lblPart_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(477, 3)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(69, 19)
        Me.lblPart_no.TabIndex = 9
        Me.lblPart_no.Text = "PartNo"
        '
        'meDocument_description
        '
        Me.meDocument_description.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.SetColumnSpan(Me.meDocument_description, 2)
        Me.meDocument_description.Location = New System.Drawing.Point(552, 28)
        Me.meDocument_description.Name = "meDocument_description"
        Me.meDocument_description.Properties.LinesCount = 1
        Me.meDocument_description.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.meDocument_description.Properties.WordWrap = False
        Me.meDocument_description.Size = New System.Drawing.Size(360, 19)
        Me.meDocument_description.TabIndex = 10
        '
        'lblDocument_description
        '
        Me.lblDocument_description.Appearance.Options.UseTextOptions = True
        Me.lblDocument_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDocument_description.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDocument_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDocument_description.Location = New System.Drawing.Point(477, 28)
        Me.lblDocument_description.Name = "lblDocument_description"
        Me.lblDocument_description.Size = New System.Drawing.Size(69, 19)
        Me.lblDocument_description.TabIndex = 11
        Me.lblDocument_description.Text = "Description"
        '
        'lblPath
        '
        Me.lblPath.Appearance.Options.UseTextOptions = True
        Me.lblPath.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPath.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPath.Location = New System.Drawing.Point(477, 78)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(69, 19)
        Me.lblPath.TabIndex = 12
        Me.lblPath.Text = "Path"
        '
        'meDocument_link
        '
        Me.meDocument_link.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meDocument_link.Location = New System.Drawing.Point(552, 78)
        Me.meDocument_link.Name = "meDocument_link"
        Me.meDocument_link.Properties.LinesCount = 1
        Me.meDocument_link.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.meDocument_link.Properties.WordWrap = False
        Me.meDocument_link.Size = New System.Drawing.Size(318, 19)
        Me.meDocument_link.TabIndex = 12
        '
        'btnFile_selection
        '
        Me.btnFile_selection.Location = New System.Drawing.Point(876, 78)
        Me.btnFile_selection.Name = "btnFile_selection"
        Me.btnFile_selection.Size = New System.Drawing.Size(34, 19)
        Me.btnFile_selection.TabIndex = 13
        Me.btnFile_selection.Text = "..."
        '
        'lblTool
        '
        Me.lblTool.Appearance.Options.UseTextOptions = True
        Me.lblTool.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTool.Location = New System.Drawing.Point(477, 53)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Size = New System.Drawing.Size(69, 19)
        Me.lblTool.TabIndex = 15
        Me.lblTool.Text = "Tool"
        '
        'gleTool_id
        '
        Me.gleTool_id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.SetColumnSpan(Me.gleTool_id, 2)
        Me.gleTool_id.EditValue = "'"
        Me.gleTool_id.Location = New System.Drawing.Point(552, 53)
        Me.gleTool_id.Name = "gleTool_id"
        Me.gleTool_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gleTool_id.Properties.PopupView = Me.GridLookUpEdit1View
        Me.gleTool_id.Size = New System.Drawing.Size(360, 20)
        Me.gleTool_id.TabIndex = 11
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'ccbMachines
        '
        Me.ccbMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccbMachines.Location = New System.Drawing.Point(103, 3)
        Me.ccbMachines.Name = "ccbMachines"
        Me.ccbMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbMachines.Properties.IncrementalSearch = True
        Me.ccbMachines.Size = New System.Drawing.Size(318, 20)
        Me.ccbMachines.TabIndex = 1
        '
        'ccbDepartments
        '
        Me.ccbDepartments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ccbDepartments.Location = New System.Drawing.Point(103, 28)
        Me.ccbDepartments.Name = "ccbDepartments"
        Me.ccbDepartments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbDepartments.Properties.IncrementalSearch = True
        Me.ccbDepartments.Size = New System.Drawing.Size(318, 20)
        Me.ccbDepartments.TabIndex = 2
        '
        'ccbZone
        '
        Me.ccbZone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ccbZone.Location = New System.Drawing.Point(103, 53)
        Me.ccbZone.Name = "ccbZone"
        Me.ccbZone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbZone.Properties.IncrementalSearch = True
        Me.ccbZone.Size = New System.Drawing.Size(318, 20)
        Me.ccbZone.TabIndex = 3
        '
        'ccbCategory
        '
        Me.ccbCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ccbCategory.Location = New System.Drawing.Point(103, 78)
        Me.ccbCategory.Name = "ccbCategory"
        Me.ccbCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbCategory.Properties.IncrementalSearch = True
        Me.ccbCategory.Size = New System.Drawing.Size(318, 20)
        Me.ccbCategory.TabIndex = 4
        '
        'ccbPart_no
        '
        Me.ccbPart_no.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.SetColumnSpan(Me.ccbPart_no, 2)
        Me.ccbPart_no.Location = New System.Drawing.Point(552, 3)
        Me.ccbPart_no.Name = "ccbPart_no"
        Me.ccbPart_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbPart_no.Properties.IncrementalSearch = True
        Me.ccbPart_no.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ccbPart_no.Size = New System.Drawing.Size(360, 20)
        Me.ccbPart_no.TabIndex = 9
        '
        'lblNotify_on_change
        '
        Me.lblNotify_on_change.AutoSize = True
        Me.tlpMain.SetColumnSpan(Me.lblNotify_on_change, 2)
        Me.lblNotify_on_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNotify_on_change.Location = New System.Drawing.Point(427, 100)
        Me.lblNotify_on_change.Name = "lblNotify_on_change"
        Me.lblNotify_on_change.Size = New System.Drawing.Size(119, 25)
        Me.lblNotify_on_change.TabIndex = 24
        Me.lblNotify_on_change.Text = "Notify on change"
        Me.lblNotify_on_change.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ceNotify_on_change
        '
        Me.ceNotify_on_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceNotify_on_change.Location = New System.Drawing.Point(552, 103)
        Me.ceNotify_on_change.Name = "ceNotify_on_change"
        Me.ceNotify_on_change.Properties.Caption = ""
        Me.ceNotify_on_change.Size = New System.Drawing.Size(318, 19)
        Me.ceNotify_on_change.TabIndex = 14
        '
        'meWeb_adress
        '
        Me.meWeb_adress.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.SetColumnSpan(Me.meWeb_adress, 5)
        Me.meWeb_adress.Location = New System.Drawing.Point(103, 128)
        Me.meWeb_adress.Name = "meWeb_adress"
        Me.meWeb_adress.Properties.LinesCount = 1
        Me.meWeb_adress.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.meWeb_adress.Properties.WordWrap = False
        Me.meWeb_adress.Size = New System.Drawing.Size(809, 19)
        Me.meWeb_adress.TabIndex = 6
        '
        'lblFrom_date
        '
        Me.lblFrom_date.Appearance.Options.UseTextOptions = True
        Me.lblFrom_date.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFrom_date.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFrom_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrom_date.Location = New System.Drawing.Point(3, 153)
        Me.lblFrom_date.Name = "lblFrom_date"
        Me.lblFrom_date.Size = New System.Drawing.Size(94, 19)
        Me.lblFrom_date.TabIndex = 29
        Me.lblFrom_date.Text = "From date"
        '
        'dtFrom_date
        '
        Me.dtFrom_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFrom_date.EditValue = Nothing
        Me.dtFrom_date.Location = New System.Drawing.Point(103, 153)
        Me.dtFrom_date.Name = "dtFrom_date"
        Me.dtFrom_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFrom_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFrom_date.Properties.Mask.BeepOnError = True
        Me.dtFrom_date.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dtFrom_date.Size = New System.Drawing.Size(318, 20)
        Me.dtFrom_date.TabIndex = 7
        '
        'lblTo_date
        '
        Me.lblTo_date.Appearance.Options.UseTextOptions = True
        Me.lblTo_date.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTo_date.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTo_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo_date.Location = New System.Drawing.Point(3, 178)
        Me.lblTo_date.Name = "lblTo_date"
        Me.lblTo_date.Size = New System.Drawing.Size(94, 19)
        Me.lblTo_date.TabIndex = 30
        Me.lblTo_date.Text = "To date"
        '
        'dtTo_date
        '
        Me.dtTo_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtTo_date.EditValue = Nothing
        Me.dtTo_date.Location = New System.Drawing.Point(103, 178)
        Me.dtTo_date.Name = "dtTo_date"
        Me.dtTo_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTo_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTo_date.Properties.Mask.EditMask = ""
        Me.dtTo_date.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.dtTo_date.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dtTo_date.Size = New System.Drawing.Size(318, 20)
        Me.dtTo_date.TabIndex = 8
        '
        'ccbPart_type
        '
        Me.ccbPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccbPart_type.Location = New System.Drawing.Point(103, 103)
        Me.ccbPart_type.Name = "ccbPart_type"
        Me.ccbPart_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbPart_type.Properties.IncrementalSearch = True
        Me.ccbPart_type.Size = New System.Drawing.Size(318, 20)
        Me.ccbPart_type.TabIndex = 5
        '
        'lblPart_type
        '
        Me.lblPart_type.Appearance.Options.UseTextOptions = True
        Me.lblPart_type.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_type.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(3, 103)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(94, 19)
        Me.lblPart_type.TabIndex = 35
        Me.lblPart_type.Text = "Parttype"
        '
        'ceWildcard
        '
        Me.ceWildcard.Location = New System.Drawing.Point(552, 153)
        Me.ceWildcard.Name = "ceWildcard"
        Me.ceWildcard.Properties.Caption = ""
        Me.ceWildcard.Size = New System.Drawing.Size(75, 20)
        Me.ceWildcard.TabIndex = 39
        '
        'lblWildcard
        '
        Me.lblWildcard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWildcard.Location = New System.Drawing.Point(477, 153)
        Me.lblWildcard.Name = "lblWildcard"
        Me.lblWildcard.Size = New System.Drawing.Size(69, 19)
        Me.lblWildcard.TabIndex = 40
        Me.lblWildcard.Text = "Wildcard"
        '
        'lblView_order
        '
        Me.lblView_order.Location = New System.Drawing.Point(477, 178)
        Me.lblView_order.Name = "lblView_order"
        Me.lblView_order.Size = New System.Drawing.Size(48, 13)
        Me.lblView_order.TabIndex = 41
        Me.lblView_order.Text = "Vieworder"
        '
        'txtView_order
        '
        Me.tlpMain.SetColumnSpan(Me.txtView_order, 2)
        Me.txtView_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtView_order.Location = New System.Drawing.Point(552, 178)
        Me.txtView_order.Name = "txtView_order"
        Me.txtView_order.Size = New System.Drawing.Size(360, 20)
        Me.txtView_order.TabIndex = 42
        '
        'lblDocument_group
        '
        Me.lblDocument_group.Appearance.Options.UseTextOptions = True
        Me.lblDocument_group.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDocument_group.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDocument_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDocument_group.Location = New System.Drawing.Point(3, 203)
        Me.lblDocument_group.Name = "lblDocument_group"
        Me.lblDocument_group.Size = New System.Drawing.Size(94, 19)
        Me.lblDocument_group.TabIndex = 43
        Me.lblDocument_group.Text = "Documentgroup"
        '
        'ccbDocument_group
        '
        Me.ccbDocument_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccbDocument_group.Location = New System.Drawing.Point(103, 203)
        Me.ccbDocument_group.Name = "ccbDocument_group"
        Me.ccbDocument_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbDocument_group.Size = New System.Drawing.Size(318, 20)
        Me.ccbDocument_group.TabIndex = 44
        '
        'ofDialog
        '
        Me.ofDialog.FileName = "OpenFileDialog1"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(681, 566)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 18
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(600, 566)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 19
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(762, 566)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 17
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(843, 566)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 15
        Me.btnCreate.Text = "Create"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(922, 41)
        Me.gpbHeader.TabIndex = 160
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(881, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Manually linked documents"
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Location = New System.Drawing.Point(484, 566)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "Clear"
        '
        'ucManually_linked_documents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.groupManually_linked_documents)
        Me.Name = "ucManually_linked_documents"
        Me.Size = New System.Drawing.Size(928, 604)
        CType(Me.groupManually_linked_documents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupManually_linked_documents.ResumeLayout(False)
        CType(Me.gcMan_linked_doc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMan_linked_documents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        CType(Me.meDocument_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meDocument_link.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gleTool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbDepartments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbZone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbPart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNotify_on_change.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meWeb_adress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFrom_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFrom_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTo_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTo_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbPart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceWildcard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtView_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbDocument_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents groupManually_linked_documents As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblZone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDepartment_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents meDocument_description As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblDocument_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents meDocument_link As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnFile_selection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ofDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gcMan_linked_doc As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMan_linked_documents As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblTool As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gleTool_id As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ccbMachines As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbDepartments As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbZone As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbCategory As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ccbPart_no As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents lblNotify_on_change As System.Windows.Forms.Label
    Friend WithEvents ceNotify_on_change As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblWeb_adress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents meWeb_adress As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblFrom_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFrom_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtTo_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ccbPart_type As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceWildcard As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblWildcard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblView_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtView_order As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDocument_group As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ccbDocument_group As DevExpress.XtraEditors.CheckedComboBoxEdit
End Class
