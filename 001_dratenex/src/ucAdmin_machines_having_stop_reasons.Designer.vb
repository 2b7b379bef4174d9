<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_machines_having_stop_reasons
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_machines_having_stop_reasons))
        Me.bgwMachines_having_stop_reasons = New System.ComponentModel.BackgroundWorker()
        Me.gcpTool_property = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblMachine_having_stop_reasons = New System.Windows.Forms.Label()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.lblStop_reason = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbMachine_specific_stop_reasons = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gvSelected_machines_stop_reasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcSelected_machines_stop_reasons = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_machines_stop_reasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcAvailable_machines_stop_reasons = New DevExpress.XtraGrid.GridControl()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_all = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_machine_stop_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.gcpSelected_machine_stop_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.btnAdd_all = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpTool_property = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_property.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.cmbMachine_specific_stop_reasons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_machines_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected_machines_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_machines_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvailable_machines_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpAvailable_machine_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_machine_stop_reasons.SuspendLayout()
        CType(Me.gcpSelected_machine_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_machine_stop_reasons.SuspendLayout()
        Me.tblpTool_property.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcpTool_property
        '
        Me.tblpTool_property.SetColumnSpan(Me.gcpTool_property, 3)
        Me.gcpTool_property.Controls.Add(Me.PictureBox2)
        Me.gcpTool_property.Controls.Add(Me.lblMachine_having_stop_reasons)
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
        'lblMachine_having_stop_reasons
        '
        Me.lblMachine_having_stop_reasons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_having_stop_reasons.Location = New System.Drawing.Point(34, 11)
        Me.lblMachine_having_stop_reasons.Name = "lblMachine_having_stop_reasons"
        Me.lblMachine_having_stop_reasons.Size = New System.Drawing.Size(872, 20)
        Me.lblMachine_having_stop_reasons.TabIndex = 4
        Me.lblMachine_having_stop_reasons.Text = "Machines having stop reasons"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 244.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblStop_reason, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cmbMachine_specific_stop_reasons, 1, 0)
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 39)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(875, 37)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'lblStop_reason
        '
        Me.lblStop_reason.Appearance.Options.UseTextOptions = True
        Me.lblStop_reason.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStop_reason.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStop_reason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_reason.Location = New System.Drawing.Point(3, 3)
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Size = New System.Drawing.Size(122, 20)
        Me.lblStop_reason.TabIndex = 1
        Me.lblStop_reason.Text = "Stop reason"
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
        'cmbMachine_specific_stop_reasons
        '
        Me.cmbMachine_specific_stop_reasons.Location = New System.Drawing.Point(131, 3)
        Me.cmbMachine_specific_stop_reasons.Name = "cmbMachine_specific_stop_reasons"
        Me.cmbMachine_specific_stop_reasons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMachine_specific_stop_reasons.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMachine_specific_stop_reasons.Size = New System.Drawing.Size(238, 20)
        Me.cmbMachine_specific_stop_reasons.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-9, -13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1323, 50)
        Me.Label1.TabIndex = 10
        '
        'gvSelected_machines_stop_reasons
        '
        Me.gvSelected_machines_stop_reasons.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_machines_stop_reasons.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_machines_stop_reasons.GridControl = Me.gcSelected_machines_stop_reasons
        Me.gvSelected_machines_stop_reasons.Name = "gvSelected_machines_stop_reasons"
        Me.gvSelected_machines_stop_reasons.OptionsBehavior.Editable = False
        Me.gvSelected_machines_stop_reasons.OptionsSelection.MultiSelect = True
        Me.gvSelected_machines_stop_reasons.OptionsView.EnableAppearanceOddRow = True
        Me.gvSelected_machines_stop_reasons.OptionsView.ShowGroupPanel = False
        '
        'gcSelected_machines_stop_reasons
        '
        Me.gcSelected_machines_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_machines_stop_reasons.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_machines_stop_reasons.MainView = Me.gvSelected_machines_stop_reasons
        Me.gcSelected_machines_stop_reasons.Name = "gcSelected_machines_stop_reasons"
        Me.gcSelected_machines_stop_reasons.Size = New System.Drawing.Size(408, 531)
        Me.gcSelected_machines_stop_reasons.TabIndex = 1
        Me.gcSelected_machines_stop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_machines_stop_reasons})
        '
        'gvAvailable_machines_stop_reasons
        '
        Me.gvAvailable_machines_stop_reasons.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_machines_stop_reasons.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_machines_stop_reasons.GridControl = Me.gcAvailable_machines_stop_reasons
        Me.gvAvailable_machines_stop_reasons.Name = "gvAvailable_machines_stop_reasons"
        Me.gvAvailable_machines_stop_reasons.OptionsBehavior.Editable = False
        Me.gvAvailable_machines_stop_reasons.OptionsSelection.MultiSelect = True
        Me.gvAvailable_machines_stop_reasons.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable_machines_stop_reasons.OptionsView.ShowGroupPanel = False
        '
        'gcAvailable_machines_stop_reasons
        '
        Me.gcAvailable_machines_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_machines_stop_reasons.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_machines_stop_reasons.MainView = Me.gvAvailable_machines_stop_reasons
        Me.gcAvailable_machines_stop_reasons.Name = "gcAvailable_machines_stop_reasons"
        Me.gcAvailable_machines_stop_reasons.Size = New System.Drawing.Size(407, 531)
        Me.gcAvailable_machines_stop_reasons.TabIndex = 0
        Me.gcAvailable_machines_stop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_machines_stop_reasons})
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
        'btnRemove_all
        '
        Me.btnRemove_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_all.Location = New System.Drawing.Point(420, 427)
        Me.btnRemove_all.Name = "btnRemove_all"
        Me.btnRemove_all.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove_all.TabIndex = 9
        Me.btnRemove_all.Text = "<<"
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
        Me.gcpAvailable_machine_stop_reasons.Controls.Add(Me.gcAvailable_machines_stop_reasons)
        Me.gcpAvailable_machine_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_machine_stop_reasons.Location = New System.Drawing.Point(3, 87)
        Me.gcpAvailable_machine_stop_reasons.Name = "gcpAvailable_machine_stop_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpAvailable_machine_stop_reasons, 8)
        Me.gcpAvailable_machine_stop_reasons.Size = New System.Drawing.Size(411, 556)
        Me.gcpAvailable_machine_stop_reasons.TabIndex = 6
        Me.gcpAvailable_machine_stop_reasons.Text = "Available machines"
        '
        'gcpSelected_machine_stop_reasons
        '
        Me.gcpSelected_machine_stop_reasons.Controls.Add(Me.gcSelected_machines_stop_reasons)
        Me.gcpSelected_machine_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_machine_stop_reasons.Location = New System.Drawing.Point(470, 87)
        Me.gcpSelected_machine_stop_reasons.Name = "gcpSelected_machine_stop_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpSelected_machine_stop_reasons, 8)
        Me.gcpSelected_machine_stop_reasons.Size = New System.Drawing.Size(412, 556)
        Me.gcpSelected_machine_stop_reasons.TabIndex = 7
        Me.gcpSelected_machine_stop_reasons.Text = "Selected machines"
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
        Me.tblpTool_property.TabIndex = 5
        '
        'ucAdmin_machines_having_stop_reasons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpTool_property)
        Me.Name = "ucAdmin_machines_having_stop_reasons"
        Me.Size = New System.Drawing.Size(885, 646)
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_property.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.cmbMachine_specific_stop_reasons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_machines_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected_machines_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_machines_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvailable_machines_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpAvailable_machine_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_machine_stop_reasons.ResumeLayout(False)
        CType(Me.gcpSelected_machine_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_machine_stop_reasons.ResumeLayout(False)
        Me.tblpTool_property.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bgwMachines_having_stop_reasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcpTool_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpTool_property As TableLayoutPanel
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpAvailable_machine_stop_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_machines_stop_reasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_machines_stop_reasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcpSelected_machine_stop_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_machines_stop_reasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_machines_stop_reasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAdd_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblMachine_having_stop_reasons As Label
    Friend WithEvents tblpMachine_property_search_selection As TableLayoutPanel
    Friend WithEvents lblStop_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbMachine_specific_stop_reasons As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As Label

End Class
