<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucProperty_settings_group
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.grpNew_group = New DevExpress.XtraEditors.GroupControl()
        Me.tblpNew_group = New System.Windows.Forms.TableLayoutPanel()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.teGroup_description = New DevExpress.XtraEditors.TextEdit()
        Me.lblGroup_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblGroup_order = New DevExpress.XtraEditors.LabelControl()
        Me.seGroup_order = New DevExpress.XtraEditors.SpinEdit()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.grpGrid = New DevExpress.XtraEditors.GroupControl()
        Me.gcProperty_group = New DevExpress.XtraGrid.GridControl()
        Me.gvProperty_group = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_property_group = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.grpNew_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNew_group.SuspendLayout()
        Me.tblpNew_group.SuspendLayout()
        CType(Me.teGroup_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGroup_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGrid.SuspendLayout()
        CType(Me.gcProperty_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProperty_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.grpNew_group, 0, 0)
        Me.tblpMain.Controls.Add(Me.grpGrid, 0, 1)
        Me.tblpMain.Controls.Add(Me.btnDelete, 0, 2)
        Me.tblpMain.Controls.Add(Me.btnEdit, 2, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(694, 482)
        Me.tblpMain.TabIndex = 0
        '
        'grpNew_group
        '
        Me.tblpMain.SetColumnSpan(Me.grpNew_group, 3)
        Me.grpNew_group.Controls.Add(Me.tblpNew_group)
        Me.grpNew_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpNew_group.Location = New System.Drawing.Point(3, 3)
        Me.grpNew_group.Name = "grpNew_group"
        Me.grpNew_group.Size = New System.Drawing.Size(688, 119)
        Me.grpNew_group.TabIndex = 0
        Me.grpNew_group.Text = "Ny grupp"
        '
        'tblpNew_group
        '
        Me.tblpNew_group.ColumnCount = 5
        Me.tblpNew_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpNew_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpNew_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpNew_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpNew_group.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpNew_group.Controls.Add(Me.btnUpdate, 4, 2)
        Me.tblpNew_group.Controls.Add(Me.btnSave_new, 3, 2)
        Me.tblpNew_group.Controls.Add(Me.teGroup_description, 2, 0)
        Me.tblpNew_group.Controls.Add(Me.lblGroup_description, 0, 0)
        Me.tblpNew_group.Controls.Add(Me.lblGroup_order, 0, 1)
        Me.tblpNew_group.Controls.Add(Me.seGroup_order, 2, 1)
        Me.tblpNew_group.Controls.Add(Me.btnClear, 0, 2)
        Me.tblpNew_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpNew_group.Location = New System.Drawing.Point(2, 20)
        Me.tblpNew_group.Name = "tblpNew_group"
        Me.tblpNew_group.RowCount = 4
        Me.tblpNew_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpNew_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpNew_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpNew_group.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpNew_group.Size = New System.Drawing.Size(684, 97)
        Me.tblpNew_group.TabIndex = 0
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.Location = New System.Drawing.Point(587, 63)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(94, 24)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "Uppdatera"
        '
        'btnSave_new
        '
        Me.btnSave_new.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_new.Location = New System.Drawing.Point(487, 63)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(94, 24)
        Me.btnSave_new.TabIndex = 1
        Me.btnSave_new.Text = "Spara ny"
        '
        'teGroup_description
        '
        Me.tblpNew_group.SetColumnSpan(Me.teGroup_description, 3)
        Me.teGroup_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teGroup_description.Location = New System.Drawing.Point(253, 3)
        Me.teGroup_description.Name = "teGroup_description"
        Me.teGroup_description.Size = New System.Drawing.Size(428, 20)
        Me.teGroup_description.TabIndex = 2
        '
        'lblGroup_description
        '
        Me.lblGroup_description.Appearance.Options.UseTextOptions = True
        Me.lblGroup_description.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tblpNew_group.SetColumnSpan(Me.lblGroup_description, 2)
        Me.lblGroup_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGroup_description.Location = New System.Drawing.Point(3, 3)
        Me.lblGroup_description.Name = "lblGroup_description"
        Me.lblGroup_description.Size = New System.Drawing.Size(244, 24)
        Me.lblGroup_description.TabIndex = 3
        Me.lblGroup_description.Text = "Beskrivning:"
        '
        'lblGroup_order
        '
        Me.lblGroup_order.Appearance.Options.UseTextOptions = True
        Me.lblGroup_order.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tblpNew_group.SetColumnSpan(Me.lblGroup_order, 2)
        Me.lblGroup_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGroup_order.Location = New System.Drawing.Point(3, 33)
        Me.lblGroup_order.Name = "lblGroup_order"
        Me.lblGroup_order.Size = New System.Drawing.Size(244, 24)
        Me.lblGroup_order.TabIndex = 4
        Me.lblGroup_order.Text = "Ordning:"
        '
        'seGroup_order
        '
        Me.tblpNew_group.SetColumnSpan(Me.seGroup_order, 3)
        Me.seGroup_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seGroup_order.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seGroup_order.Location = New System.Drawing.Point(253, 33)
        Me.seGroup_order.Name = "seGroup_order"
        Me.seGroup_order.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seGroup_order.Size = New System.Drawing.Size(428, 20)
        Me.seGroup_order.TabIndex = 5
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Location = New System.Drawing.Point(3, 63)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(94, 24)
        Me.btnClear.TabIndex = 6
        Me.btnClear.Text = "Rensa"
        '
        'grpGrid
        '
        Me.tblpMain.SetColumnSpan(Me.grpGrid, 3)
        Me.grpGrid.Controls.Add(Me.gcProperty_group)
        Me.grpGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGrid.Location = New System.Drawing.Point(3, 128)
        Me.grpGrid.Name = "grpGrid"
        Me.grpGrid.Size = New System.Drawing.Size(688, 321)
        Me.grpGrid.TabIndex = 1
        Me.grpGrid.Text = "Grupper"
        '
        'gcProperty_group
        '
        Me.gcProperty_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProperty_group.Location = New System.Drawing.Point(2, 20)
        Me.gcProperty_group.MainView = Me.gvProperty_group
        Me.gcProperty_group.Name = "gcProperty_group"
        Me.gcProperty_group.Size = New System.Drawing.Size(684, 299)
        Me.gcProperty_group.TabIndex = 0
        Me.gcProperty_group.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProperty_group})
        '
        'gvProperty_group
        '
        Me.gvProperty_group.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvProperty_group.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProperty_group.GridControl = Me.gcProperty_group
        Me.gvProperty_group.Name = "gvProperty_group"
        Me.gvProperty_group.OptionsBehavior.Editable = False
        Me.gvProperty_group.OptionsView.EnableAppearanceOddRow = True
        Me.gvProperty_group.OptionsView.ShowGroupPanel = False
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(3, 455)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(94, 24)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Ta bort"
        '
        'btnEdit
        '
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEdit.Location = New System.Drawing.Point(597, 455)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(94, 24)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "Redigera"
        '
        'bgwLoad_property_group
        '
        '
        'ucProperty_settings_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucProperty_settings_group"
        Me.Size = New System.Drawing.Size(694, 482)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.grpNew_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNew_group.ResumeLayout(False)
        Me.tblpNew_group.ResumeLayout(False)
        Me.tblpNew_group.PerformLayout()
        CType(Me.teGroup_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGroup_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGrid.ResumeLayout(False)
        CType(Me.gcProperty_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProperty_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents grpNew_group As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpGrid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcProperty_group As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProperty_group As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tblpNew_group As TableLayoutPanel
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents teGroup_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblGroup_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroup_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGroup_order As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_property_group As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
End Class
