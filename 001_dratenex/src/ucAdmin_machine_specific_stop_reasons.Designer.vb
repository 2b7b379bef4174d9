<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_machine_specific_stop_reasons
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_machine_specific_stop_reasons))
        Me.bgwLoad_machine_specific_stop_reasons = New System.ComponentModel.BackgroundWorker()
        Me.gvSelected_specific_stop_reasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSelected_specific_stop_reasons = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_specific_stop_reasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcAvailable_specific_stop_reasons = New DevExpress.XtraGrid.GridControl()
        Me.tblpTool_property = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpTool_property = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblMachine_specific_stop_reasons = New System.Windows.Forms.Label()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbUser_specific_stop_reasons_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_stop_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.gcpSelected_machine_stop_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.btnAdd_all = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_all = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gvSelected_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvailable_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpTool_property.SuspendLayout()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_property.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cmbUser_specific_stop_reasons_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_stop_reasons.SuspendLayout()
        CType(Me.gcpSelected_machine_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_stop_reasons.SuspendLayout()
        Me.SuspendLayout()
        '
        'bgwLoad_machine_specific_stop_reasons
        '
        '
        'gvSelected_specific_stop_reasons
        '
        Me.gvSelected_specific_stop_reasons.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_specific_stop_reasons.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_specific_stop_reasons.GridControl = Me.gcSelected_specific_stop_reasons
        Me.gvSelected_specific_stop_reasons.Name = "gvSelected_specific_stop_reasons"
        Me.gvSelected_specific_stop_reasons.OptionsBehavior.Editable = False
        Me.gvSelected_specific_stop_reasons.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvSelected_specific_stop_reasons.OptionsLayout.Columns.StoreAppearance = True
        Me.gvSelected_specific_stop_reasons.OptionsLayout.StoreAllOptions = True
        Me.gvSelected_specific_stop_reasons.OptionsLayout.StoreAppearance = True
        Me.gvSelected_specific_stop_reasons.OptionsLayout.StoreFormatRules = True
        Me.gvSelected_specific_stop_reasons.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvSelected_specific_stop_reasons.OptionsSelection.MultiSelect = True
        Me.gvSelected_specific_stop_reasons.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_specific_stop_reasons.OptionsView.ShowGroupPanel = False
        '
        'gcSelected_specific_stop_reasons
        '
        Me.gcSelected_specific_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_specific_stop_reasons.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_specific_stop_reasons.MainView = Me.gvSelected_specific_stop_reasons
        Me.gcSelected_specific_stop_reasons.Name = "gcSelected_specific_stop_reasons"
        Me.gcSelected_specific_stop_reasons.Size = New System.Drawing.Size(408, 531)
        Me.gcSelected_specific_stop_reasons.TabIndex = 1
        Me.gcSelected_specific_stop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_specific_stop_reasons})
        '
        'gvAvailable_specific_stop_reasons
        '
        Me.gvAvailable_specific_stop_reasons.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_specific_stop_reasons.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_specific_stop_reasons.GridControl = Me.gcAvailable_specific_stop_reasons
        Me.gvAvailable_specific_stop_reasons.Name = "gvAvailable_specific_stop_reasons"
        Me.gvAvailable_specific_stop_reasons.OptionsBehavior.Editable = False
        Me.gvAvailable_specific_stop_reasons.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.gvAvailable_specific_stop_reasons.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvAvailable_specific_stop_reasons.OptionsLayout.Columns.StoreAppearance = True
        Me.gvAvailable_specific_stop_reasons.OptionsLayout.StoreAllOptions = True
        Me.gvAvailable_specific_stop_reasons.OptionsLayout.StoreAppearance = True
        Me.gvAvailable_specific_stop_reasons.OptionsLayout.StoreFormatRules = True
        Me.gvAvailable_specific_stop_reasons.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvAvailable_specific_stop_reasons.OptionsSelection.MultiSelect = True
        Me.gvAvailable_specific_stop_reasons.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_specific_stop_reasons.OptionsView.ShowGroupPanel = False
        '
        'gcAvailable_specific_stop_reasons
        '
        Me.gcAvailable_specific_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_specific_stop_reasons.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_specific_stop_reasons.MainView = Me.gvAvailable_specific_stop_reasons
        Me.gcAvailable_specific_stop_reasons.Name = "gcAvailable_specific_stop_reasons"
        Me.gcAvailable_specific_stop_reasons.Size = New System.Drawing.Size(407, 531)
        Me.gcAvailable_specific_stop_reasons.TabIndex = 0
        Me.gcAvailable_specific_stop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_specific_stop_reasons})
        '
        'tblpTool_property
        '
        Me.tblpTool_property.ColumnCount = 3
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpTool_property.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.Controls.Add(Me.gcpTool_property, 0, 0)
        Me.tblpTool_property.Controls.Add(Me.btnRemove, 1, 4)
        Me.tblpTool_property.Controls.Add(Me.btnAdd, 1, 3)
        Me.tblpTool_property.Controls.Add(Me.gcpAvailable_machine_stop_reasons, 0, 1)
        Me.tblpTool_property.Controls.Add(Me.gcpSelected_machine_stop_reasons, 2, 1)
        Me.tblpTool_property.Controls.Add(Me.btnAdd_all, 1, 6)
        Me.tblpTool_property.Controls.Add(Me.btnRemove_all, 1, 7)
        Me.tblpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTool_property.Location = New System.Drawing.Point(0, 0)
        Me.tblpTool_property.Name = "tblpTool_property"
        Me.tblpTool_property.RowCount = 9
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblpTool_property.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTool_property.Size = New System.Drawing.Size(885, 646)
        Me.tblpTool_property.TabIndex = 4
        '
        'gcpTool_property
        '
        Me.tblpTool_property.SetColumnSpan(Me.gcpTool_property, 3)
        Me.gcpTool_property.Controls.Add(Me.PictureBox2)
        Me.gcpTool_property.Controls.Add(Me.lblMachine_specific_stop_reasons)
        Me.gcpTool_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpTool_property.Controls.Add(Me.Label1)
        Me.gcpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTool_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_property.Name = "gcpTool_property"
        Me.gcpTool_property.Size = New System.Drawing.Size(879, 78)
        Me.gcpTool_property.TabIndex = 4
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'lblMachine_specific_stop_reasons
        '
        Me.lblMachine_specific_stop_reasons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_specific_stop_reasons.Location = New System.Drawing.Point(34, 11)
        Me.lblMachine_specific_stop_reasons.Name = "lblMachine_specific_stop_reasons"
        Me.lblMachine_specific_stop_reasons.Size = New System.Drawing.Size(865, 20)
        Me.lblMachine_specific_stop_reasons.TabIndex = 4
        Me.lblMachine_specific_stop_reasons.Text = "Machine specific stop reasons"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 244.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblMachine_id, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cmbUser_specific_stop_reasons_machine_id, 1, 0)
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 42)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(875, 34)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Appearance.Options.UseTextOptions = True
        Me.lblMachine_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(3, 3)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(122, 20)
        Me.lblMachine_id.TabIndex = 1
        Me.lblMachine_id.Text = "Machine ID"
        '
        'btnSearch_tool_property
        '
        Me.btnSearch_tool_property.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_tool_property.Location = New System.Drawing.Point(797, 63)
        Me.btnSearch_tool_property.Name = "btnSearch_tool_property"
        Me.btnSearch_tool_property.Size = New System.Drawing.Size(75, 1)
        Me.btnSearch_tool_property.TabIndex = 3
        Me.btnSearch_tool_property.Text = "Sök"
        '
        'cmbUser_specific_stop_reasons_machine_id
        '
        Me.cmbUser_specific_stop_reasons_machine_id.Location = New System.Drawing.Point(131, 3)
        Me.cmbUser_specific_stop_reasons_machine_id.Name = "cmbUser_specific_stop_reasons_machine_id"
        Me.cmbUser_specific_stop_reasons_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbUser_specific_stop_reasons_machine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbUser_specific_stop_reasons_machine_id.Size = New System.Drawing.Size(238, 20)
        Me.cmbUser_specific_stop_reasons_machine_id.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-3, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1756, 42)
        Me.Label1.TabIndex = 6
        '
        'btnRemove
        '
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove.Location = New System.Drawing.Point(420, 329)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "<"
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd.Location = New System.Drawing.Point(420, 300)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = ">"
        '
        'gcpAvailable_machine_stop_reasons
        '
        Me.gcpAvailable_machine_stop_reasons.Controls.Add(Me.gcAvailable_specific_stop_reasons)
        Me.gcpAvailable_machine_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_stop_reasons.Location = New System.Drawing.Point(3, 87)
        Me.gcpAvailable_machine_stop_reasons.Name = "gcpAvailable_machine_stop_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpAvailable_machine_stop_reasons, 8)
        Me.gcpAvailable_machine_stop_reasons.Size = New System.Drawing.Size(411, 556)
        Me.gcpAvailable_machine_stop_reasons.TabIndex = 6
        Me.gcpAvailable_machine_stop_reasons.Text = "Available stop reasons"
        '
        'gcpSelected_machine_stop_reasons
        '
        Me.gcpSelected_machine_stop_reasons.Controls.Add(Me.gcSelected_specific_stop_reasons)
        Me.gcpSelected_machine_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_stop_reasons.Location = New System.Drawing.Point(470, 87)
        Me.gcpSelected_machine_stop_reasons.Name = "gcpSelected_machine_stop_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpSelected_machine_stop_reasons, 8)
        Me.gcpSelected_machine_stop_reasons.Size = New System.Drawing.Size(412, 556)
        Me.gcpSelected_machine_stop_reasons.TabIndex = 7
        Me.gcpSelected_machine_stop_reasons.Text = "Selected stop reasons"
        '
        'btnAdd_all
        '
        Me.btnAdd_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_all.Location = New System.Drawing.Point(420, 398)
        Me.btnAdd_all.Name = "btnAdd_all"
        Me.btnAdd_all.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd_all.TabIndex = 8
        Me.btnAdd_all.Text = ">>"
        '
        'btnRemove_all
        '
        Me.btnRemove_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_all.Location = New System.Drawing.Point(420, 427)
        Me.btnRemove_all.Name = "btnRemove_all"
        Me.btnRemove_all.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove_all.TabIndex = 9
        Me.btnRemove_all.Text = "<<"
        '
        'ucAdmin_machine_specific_stop_reasons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpTool_property)
        Me.Name = "ucAdmin_machine_specific_stop_reasons"
        Me.Size = New System.Drawing.Size(885, 646)
        CType(Me.gvSelected_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvailable_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpTool_property.ResumeLayout(False)
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_property.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cmbUser_specific_stop_reasons_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_stop_reasons.ResumeLayout(False)
        CType(Me.gcpSelected_machine_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_stop_reasons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bgwLoad_machine_specific_stop_reasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents gvSelected_specific_stop_reasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcSelected_specific_stop_reasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_specific_stop_reasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcAvailable_specific_stop_reasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents tblpTool_property As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gcpTool_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblMachine_specific_stop_reasons As System.Windows.Forms.Label
    Friend WithEvents tblpMachine_property_search_selection As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbUser_specific_stop_reasons_machine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpAvailable_machine_stop_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcpSelected_machine_stop_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAdd_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
