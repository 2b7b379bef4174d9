<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStop_reason_update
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
        Me.groupStop_update = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.lblStop_reason_update_new_stop_text = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_reason_update_new_reason = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_reason_update_machine_data = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_reason_update_machine = New DevExpress.XtraEditors.LabelControl()
        Me.tbxStop_reason_update_new_text = New DevExpress.XtraEditors.TextEdit()
        Me.cbxNew_reason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnStop_reason_update_save = New DevExpress.XtraEditors.SimpleButton()
        Me.gcStop_reason_update = New DevExpress.XtraGrid.GridControl()
        Me.gvStop_reason_update = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnStop_reason_update_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(WaitForm1), True, True, GetType(Global.System.Windows.Forms.UserControl))
        CType(Me.groupStop_update, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStop_update.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tbxStop_reason_update_new_text.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxNew_reason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStop_reason_update, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStop_reason_update, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupStop_update
        '
        Me.groupStop_update.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupStop_update.Controls.Add(Me.LayoutControl1)
        Me.groupStop_update.Controls.Add(Me.btnStop_reason_update_save)
        Me.groupStop_update.Controls.Add(Me.gcStop_reason_update)
        Me.groupStop_update.Controls.Add(Me.btnStop_reason_update_cancel)
        Me.groupStop_update.Location = New System.Drawing.Point(0, 0)
        Me.groupStop_update.Name = "groupStop_update"
        Me.groupStop_update.Size = New System.Drawing.Size(694, 490)
        Me.groupStop_update.TabIndex = 6
        Me.groupStop_update.Text = "groupStop_update"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutControl1.Controls.Add(Me.lblStop_reason_update_new_stop_text)
        Me.LayoutControl1.Controls.Add(Me.lblStop_reason_update_new_reason)
        Me.LayoutControl1.Controls.Add(Me.lblStop_reason_update_machine_data)
        Me.LayoutControl1.Controls.Add(Me.lblStop_reason_update_machine)
        Me.LayoutControl1.Controls.Add(Me.tbxStop_reason_update_new_text)
        Me.LayoutControl1.Controls.Add(Me.cbxNew_reason)
        Me.LayoutControl1.Location = New System.Drawing.Point(6, 23)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(812, 397, 905, 350))
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(510, 86)
        Me.LayoutControl1.TabIndex = 11
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'lblStop_reason_update_new_stop_text
        '
        Me.lblStop_reason_update_new_stop_text.Location = New System.Drawing.Point(7, 51)
        Me.lblStop_reason_update_new_stop_text.Name = "lblStop_reason_update_new_stop_text"
        Me.lblStop_reason_update_new_stop_text.Size = New System.Drawing.Size(68, 13)
        Me.lblStop_reason_update_new_stop_text.StyleController = Me.LayoutControl1
        Me.lblStop_reason_update_new_stop_text.TabIndex = 3
        Me.lblStop_reason_update_new_stop_text.Text = "New stop text"
        '
        'lblStop_reason_update_new_reason
        '
        Me.lblStop_reason_update_new_reason.Location = New System.Drawing.Point(7, 27)
        Me.lblStop_reason_update_new_reason.Name = "lblStop_reason_update_new_reason"
        Me.lblStop_reason_update_new_reason.Size = New System.Drawing.Size(80, 13)
        Me.lblStop_reason_update_new_reason.StyleController = Me.LayoutControl1
        Me.lblStop_reason_update_new_reason.TabIndex = 2
        Me.lblStop_reason_update_new_reason.Text = "new stop reason"
        '
        'lblStop_reason_update_machine_data
        '
        Me.lblStop_reason_update_machine_data.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStop_reason_update_machine_data.Appearance.Options.UseFont = True
        Me.lblStop_reason_update_machine_data.Location = New System.Drawing.Point(91, 7)
        Me.lblStop_reason_update_machine_data.Name = "lblStop_reason_update_machine_data"
        Me.lblStop_reason_update_machine_data.Size = New System.Drawing.Size(8, 16)
        Me.lblStop_reason_update_machine_data.StyleController = Me.LayoutControl1
        Me.lblStop_reason_update_machine_data.TabIndex = 9
        Me.lblStop_reason_update_machine_data.Text = "1"
        '
        'lblStop_reason_update_machine
        '
        Me.lblStop_reason_update_machine.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_update_machine.Appearance.Options.UseFont = True
        Me.lblStop_reason_update_machine.Location = New System.Drawing.Point(7, 7)
        Me.lblStop_reason_update_machine.Name = "lblStop_reason_update_machine"
        Me.lblStop_reason_update_machine.Size = New System.Drawing.Size(53, 16)
        Me.lblStop_reason_update_machine.StyleController = Me.LayoutControl1
        Me.lblStop_reason_update_machine.TabIndex = 8
        Me.lblStop_reason_update_machine.Text = "Machine"
        '
        'tbxStop_reason_update_new_text
        '
        Me.tbxStop_reason_update_new_text.Location = New System.Drawing.Point(91, 51)
        Me.tbxStop_reason_update_new_text.Name = "tbxStop_reason_update_new_text"
        Me.tbxStop_reason_update_new_text.Properties.MaxLength = 2000
        Me.tbxStop_reason_update_new_text.Size = New System.Drawing.Size(412, 20)
        Me.tbxStop_reason_update_new_text.StyleController = Me.LayoutControl1
        Me.tbxStop_reason_update_new_text.TabIndex = 2
        '
        'cbxNew_reason
        '
        Me.cbxNew_reason.Location = New System.Drawing.Point(91, 27)
        Me.cbxNew_reason.Name = "cbxNew_reason"
        Me.cbxNew_reason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxNew_reason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxNew_reason.Size = New System.Drawing.Size(412, 20)
        Me.cbxNew_reason.StyleController = Me.LayoutControl1
        Me.cbxNew_reason.TabIndex = 1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem1, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(510, 86)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.lblStop_reason_update_machine
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(84, 20)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LayoutControlItem4.Control = Me.lblStop_reason_update_machine_data
        Me.LayoutControlItem4.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LayoutControlItem4.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LayoutControlItem4.Location = New System.Drawing.Point(84, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem4.Size = New System.Drawing.Size(12, 20)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.lblStop_reason_update_new_reason
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 20)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.OptionsTableLayoutItem.RowIndex = 1
        Me.LayoutControlItem5.Size = New System.Drawing.Size(84, 24)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.cbxNew_reason
        Me.LayoutControlItem2.Location = New System.Drawing.Point(84, 20)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem2.OptionsTableLayoutItem.RowIndex = 1
        Me.LayoutControlItem2.Size = New System.Drawing.Size(416, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.lblStop_reason_update_new_stop_text
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 44)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem6.Size = New System.Drawing.Size(84, 32)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.tbxStop_reason_update_new_text
        Me.LayoutControlItem1.Location = New System.Drawing.Point(84, 44)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.OptionsTableLayoutItem.ColumnIndex = 1
        Me.LayoutControlItem1.OptionsTableLayoutItem.RowIndex = 2
        Me.LayoutControlItem1.Size = New System.Drawing.Size(416, 32)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(96, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(404, 20)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnStop_reason_update_save
        '
        Me.btnStop_reason_update_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStop_reason_update_save.Location = New System.Drawing.Point(522, 86)
        Me.btnStop_reason_update_save.Name = "btnStop_reason_update_save"
        Me.btnStop_reason_update_save.Size = New System.Drawing.Size(75, 23)
        Me.btnStop_reason_update_save.TabIndex = 4
        Me.btnStop_reason_update_save.Text = "Update"
        '
        'gcStop_reason_update
        '
        Me.gcStop_reason_update.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStop_reason_update.Location = New System.Drawing.Point(17, 115)
        Me.gcStop_reason_update.MainView = Me.gvStop_reason_update
        Me.gcStop_reason_update.Name = "gcStop_reason_update"
        Me.gcStop_reason_update.Size = New System.Drawing.Size(660, 373)
        Me.gcStop_reason_update.TabIndex = 3
        Me.gcStop_reason_update.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStop_reason_update})
        '
        'gvStop_reason_update
        '
        Me.gvStop_reason_update.GridControl = Me.gcStop_reason_update
        Me.gvStop_reason_update.Name = "gvStop_reason_update"
        Me.gvStop_reason_update.OptionsBehavior.Editable = False
        Me.gvStop_reason_update.OptionsLayout.StoreAllOptions = True
        Me.gvStop_reason_update.OptionsLayout.StoreAppearance = True
        Me.gvStop_reason_update.OptionsLayout.StoreFormatRules = True
        Me.gvStop_reason_update.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvStop_reason_update.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvStop_reason_update.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvStop_reason_update.OptionsSelection.UseIndicatorForSelection = False
        Me.gvStop_reason_update.OptionsView.ColumnAutoWidth = False
        Me.gvStop_reason_update.OptionsView.ShowGroupPanel = False
        '
        'btnStop_reason_update_cancel
        '
        Me.btnStop_reason_update_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStop_reason_update_cancel.Location = New System.Drawing.Point(603, 86)
        Me.btnStop_reason_update_cancel.Name = "btnStop_reason_update_cancel"
        Me.btnStop_reason_update_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btnStop_reason_update_cancel.TabIndex = 5
        Me.btnStop_reason_update_cancel.Text = "Cancel"
        '
        'SplashScreenManager1
        '
        Me.SplashScreenManager1.ClosingDelay = 500
        '
        'ucStop_reason_update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.groupStop_update)
        Me.Name = "ucStop_reason_update"
        Me.Size = New System.Drawing.Size(697, 493)
        CType(Me.groupStop_update, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStop_update.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tbxStop_reason_update_new_text.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxNew_reason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStop_reason_update, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStop_reason_update, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents groupStop_update As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcStop_reason_update As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStop_reason_update As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblStop_reason_update_machine_data As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_reason_update_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_reason_update_new_stop_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_reason_update_new_reason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxStop_reason_update_new_text As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnStop_reason_update_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStop_reason_update_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents cbxNew_reason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
