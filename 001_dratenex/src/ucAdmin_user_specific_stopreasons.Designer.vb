<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_user_specific_stopreasons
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_user_specific_stopreasons))
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcpAvailable_user_stop_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.gcAvailable_user_specific_stop_reasons = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_specific_stop_reasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcpSelected_user_stop_reasons = New DevExpress.XtraEditors.GroupControl()
        Me.gcSelected_user_specific_stop_reasons = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected_specific_stop_reasons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRemove_all = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSearch_tool_property = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbUser_specific_stop_reasons_user = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblUser_specific_stop_reasons = New System.Windows.Forms.Label()
        Me.lblUsers = New DevExpress.XtraEditors.LabelControl()
        Me.tblpMachine_property_search_selection = New System.Windows.Forms.TableLayoutPanel()
        Me.gcpTool_property = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tblpTool_property = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAdd_all = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_user_specific_stop_reasons = New System.ComponentModel.BackgroundWorker()
        Me.ssMgr = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(Global.dratenex.WaitForm1), True, True, GetType(System.Windows.Forms.UserControl))
        CType(Me.gcpAvailable_user_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpAvailable_user_stop_reasons.SuspendLayout()
        CType(Me.gcAvailable_user_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcpSelected_user_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpSelected_user_stop_reasons.SuspendLayout()
        CType(Me.gcSelected_user_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected_specific_stop_reasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUser_specific_stop_reasons_user.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMachine_property_search_selection.SuspendLayout()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcpTool_property.SuspendLayout()
        Me.tblpTool_property.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRemove
        '
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove.Location = New System.Drawing.Point(528, 403)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "<"
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd.Location = New System.Drawing.Point(528, 374)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = ">"
        '
        'gcpAvailable_user_stop_reasons
        '
        Me.gcpAvailable_user_stop_reasons.Controls.Add(Me.gcAvailable_user_specific_stop_reasons)
        Me.gcpAvailable_user_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpAvailable_user_stop_reasons.Location = New System.Drawing.Point(3, 87)
        Me.gcpAvailable_user_stop_reasons.Name = "gcpAvailable_user_stop_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpAvailable_user_stop_reasons, 8)
        Me.gcpAvailable_user_stop_reasons.Size = New System.Drawing.Size(519, 705)
        Me.gcpAvailable_user_stop_reasons.TabIndex = 6
        Me.gcpAvailable_user_stop_reasons.Text = "Available stop reasons"
        '
        'gcAvailable_user_specific_stop_reasons
        '
        Me.gcAvailable_user_specific_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_user_specific_stop_reasons.Location = New System.Drawing.Point(2, 23)
        Me.gcAvailable_user_specific_stop_reasons.MainView = Me.gvAvailable_specific_stop_reasons
        Me.gcAvailable_user_specific_stop_reasons.Name = "gcAvailable_user_specific_stop_reasons"
        Me.gcAvailable_user_specific_stop_reasons.Size = New System.Drawing.Size(515, 680)
        Me.gcAvailable_user_specific_stop_reasons.TabIndex = 0
        Me.gcAvailable_user_specific_stop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_specific_stop_reasons})
        '
        'gvAvailable_specific_stop_reasons
        '
        Me.gvAvailable_specific_stop_reasons.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_specific_stop_reasons.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable_specific_stop_reasons.GridControl = Me.gcAvailable_user_specific_stop_reasons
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
        'gcpSelected_user_stop_reasons
        '
        Me.gcpSelected_user_stop_reasons.Controls.Add(Me.gcSelected_user_specific_stop_reasons)
        Me.gcpSelected_user_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpSelected_user_stop_reasons.Location = New System.Drawing.Point(578, 87)
        Me.gcpSelected_user_stop_reasons.Name = "gcpSelected_user_stop_reasons"
        Me.tblpTool_property.SetRowSpan(Me.gcpSelected_user_stop_reasons, 8)
        Me.gcpSelected_user_stop_reasons.Size = New System.Drawing.Size(519, 705)
        Me.gcpSelected_user_stop_reasons.TabIndex = 7
        Me.gcpSelected_user_stop_reasons.Text = "Selected stop reasons"
        '
        'gcSelected_user_specific_stop_reasons
        '
        Me.gcSelected_user_specific_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelected_user_specific_stop_reasons.Location = New System.Drawing.Point(2, 23)
        Me.gcSelected_user_specific_stop_reasons.MainView = Me.gvSelected_specific_stop_reasons
        Me.gcSelected_user_specific_stop_reasons.Name = "gcSelected_user_specific_stop_reasons"
        Me.gcSelected_user_specific_stop_reasons.Size = New System.Drawing.Size(515, 680)
        Me.gcSelected_user_specific_stop_reasons.TabIndex = 1
        Me.gcSelected_user_specific_stop_reasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected_specific_stop_reasons})
        '
        'gvSelected_specific_stop_reasons
        '
        Me.gvSelected_specific_stop_reasons.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSelected_specific_stop_reasons.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSelected_specific_stop_reasons.GridControl = Me.gcSelected_user_specific_stop_reasons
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
        'btnRemove_all
        '
        Me.btnRemove_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_all.Location = New System.Drawing.Point(528, 501)
        Me.btnRemove_all.Name = "btnRemove_all"
        Me.btnRemove_all.Size = New System.Drawing.Size(44, 23)
        Me.btnRemove_all.TabIndex = 9
        Me.btnRemove_all.Text = "<<"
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
        'cmbUser_specific_stop_reasons_user
        '
        Me.cmbUser_specific_stop_reasons_user.Location = New System.Drawing.Point(131, 3)
        Me.cmbUser_specific_stop_reasons_user.Name = "cmbUser_specific_stop_reasons_user"
        Me.cmbUser_specific_stop_reasons_user.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUser_specific_stop_reasons_user.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbUser_specific_stop_reasons_user.Size = New System.Drawing.Size(238, 20)
        Me.cmbUser_specific_stop_reasons_user.TabIndex = 4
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
        'lblUser_specific_stop_reasons
        '
        Me.lblUser_specific_stop_reasons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_specific_stop_reasons.Location = New System.Drawing.Point(34, 11)
        Me.lblUser_specific_stop_reasons.Name = "lblUser_specific_stop_reasons"
        Me.lblUser_specific_stop_reasons.Size = New System.Drawing.Size(865, 20)
        Me.lblUser_specific_stop_reasons.TabIndex = 4
        Me.lblUser_specific_stop_reasons.Text = "User specific stop reasons"
        '
        'lblUsers
        '
        Me.lblUsers.Appearance.Options.UseTextOptions = True
        Me.lblUsers.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUsers.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUsers.Location = New System.Drawing.Point(3, 3)
        Me.lblUsers.Name = "lblUsers"
        Me.lblUsers.Size = New System.Drawing.Size(122, 20)
        Me.lblUsers.TabIndex = 1
        Me.lblUsers.Text = "User"
        '
        'tblpMachine_property_search_selection
        '
        Me.tblpMachine_property_search_selection.ColumnCount = 3
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 244.0!))
        Me.tblpMachine_property_search_selection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Controls.Add(Me.lblUsers, 0, 0)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.btnSearch_tool_property, 2, 2)
        Me.tblpMachine_property_search_selection.Controls.Add(Me.cmbUser_specific_stop_reasons_user, 1, 0)
        Me.tblpMachine_property_search_selection.Location = New System.Drawing.Point(2, 39)
        Me.tblpMachine_property_search_selection.Name = "tblpMachine_property_search_selection"
        Me.tblpMachine_property_search_selection.RowCount = 3
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.tblpMachine_property_search_selection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMachine_property_search_selection.Size = New System.Drawing.Size(875, 37)
        Me.tblpMachine_property_search_selection.TabIndex = 3
        '
        'gcpTool_property
        '
        Me.tblpTool_property.SetColumnSpan(Me.gcpTool_property, 3)
        Me.gcpTool_property.Controls.Add(Me.PictureBox2)
        Me.gcpTool_property.Controls.Add(Me.lblUser_specific_stop_reasons)
        Me.gcpTool_property.Controls.Add(Me.tblpMachine_property_search_selection)
        Me.gcpTool_property.Controls.Add(Me.Label1)
        Me.gcpTool_property.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcpTool_property.Location = New System.Drawing.Point(3, 3)
        Me.gcpTool_property.Name = "gcpTool_property"
        Me.gcpTool_property.Size = New System.Drawing.Size(1094, 78)
        Me.gcpTool_property.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-17, -11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1544, 50)
        Me.Label1.TabIndex = 6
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
        Me.tblpTool_property.Controls.Add(Me.gcpAvailable_user_stop_reasons, 0, 1)
        Me.tblpTool_property.Controls.Add(Me.gcpSelected_user_stop_reasons, 2, 1)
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
        Me.tblpTool_property.Size = New System.Drawing.Size(1100, 795)
        Me.tblpTool_property.TabIndex = 5
        '
        'btnAdd_all
        '
        Me.btnAdd_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_all.Location = New System.Drawing.Point(528, 472)
        Me.btnAdd_all.Name = "btnAdd_all"
        Me.btnAdd_all.Size = New System.Drawing.Size(44, 23)
        Me.btnAdd_all.TabIndex = 8
        Me.btnAdd_all.Text = ">>"
        '
        'ssMgr
        '
        Me.ssMgr.ClosingDelay = 500
        '
        'ucAdmin_user_specific_stopreasons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpTool_property)
        Me.Name = "ucAdmin_user_specific_stopreasons"
        Me.Size = New System.Drawing.Size(1100, 795)
        CType(Me.gcpAvailable_user_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpAvailable_user_stop_reasons.ResumeLayout(False)
        CType(Me.gcAvailable_user_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcpSelected_user_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpSelected_user_stop_reasons.ResumeLayout(False)
        CType(Me.gcSelected_user_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected_specific_stop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUser_specific_stop_reasons_user.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMachine_property_search_selection.ResumeLayout(False)
        Me.tblpMachine_property_search_selection.PerformLayout()
        CType(Me.gcpTool_property, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcpTool_property.ResumeLayout(False)
        Me.tblpTool_property.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpAvailable_user_stop_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_user_specific_stop_reasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_specific_stop_reasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tblpTool_property As TableLayoutPanel
    Friend WithEvents gcpTool_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblUser_specific_stop_reasons As Label
    Friend WithEvents tblpMachine_property_search_selection As TableLayoutPanel
    Friend WithEvents lblUsers As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbUser_specific_stop_reasons_user As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents gcpSelected_user_stop_reasons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_user_specific_stop_reasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_specific_stop_reasons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAdd_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_user_specific_stop_reasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents ssMgr As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
