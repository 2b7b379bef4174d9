<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNameAndDaysInput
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
        Me.gcOverview = New DevExpress.XtraGrid.GridControl()
        Me.gvOverview = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.seDays = New DevExpress.XtraEditors.SpinEdit()
        Me.cbxGlobal = New System.Windows.Forms.CheckBox()
        Me.tbxName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.gcOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcOverview
        '
        Me.gcOverview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcOverview.Location = New System.Drawing.Point(9, 59)
        Me.gcOverview.MainView = Me.gvOverview
        Me.gcOverview.Name = "gcOverview"
        Me.gcOverview.Size = New System.Drawing.Size(579, 303)
        Me.gcOverview.TabIndex = 23
        Me.gcOverview.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOverview})
        '
        'gvOverview
        '
        Me.gvOverview.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvOverview.Appearance.OddRow.Options.UseBackColor = True
        Me.gvOverview.GridControl = Me.gcOverview
        Me.gvOverview.Name = "gvOverview"
        Me.gvOverview.OptionsBehavior.Editable = False
        Me.gvOverview.OptionsView.EnableAppearanceOddRow = True
        Me.gvOverview.OptionsView.ShowGroupPanel = False
        '
        'lblDays
        '
        Me.lblDays.AutoSize = True
        Me.lblDays.Location = New System.Drawing.Point(12, 36)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(30, 13)
        Me.lblDays.TabIndex = 31
        Me.lblDays.Text = "days"
        '
        'seDays
        '
        Me.seDays.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seDays.Location = New System.Drawing.Point(56, 33)
        Me.seDays.Name = "seDays"
        Me.seDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seDays.Properties.IsFloatValue = False
        Me.seDays.Properties.MaskSettings.Set("mask", "N00")
        Me.seDays.Properties.MaxValue = New Decimal(New Integer() {6666666, 0, 0, 0})
        Me.seDays.Size = New System.Drawing.Size(100, 20)
        Me.seDays.TabIndex = 32
        '
        'cbxGlobal
        '
        Me.cbxGlobal.AutoSize = True
        Me.cbxGlobal.Location = New System.Drawing.Point(209, 36)
        Me.cbxGlobal.Name = "cbxGlobal"
        Me.cbxGlobal.Size = New System.Drawing.Size(130, 17)
        Me.cbxGlobal.TabIndex = 33
        Me.cbxGlobal.Text = "Accessible to all users"
        Me.cbxGlobal.UseVisualStyleBackColor = True
        '
        'tbxName
        '
        Me.tbxName.Location = New System.Drawing.Point(56, 6)
        Me.tbxName.Name = "tbxName"
        Me.tbxName.Size = New System.Drawing.Size(532, 21)
        Me.tbxName.TabIndex = 34
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(12, 9)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 35
        Me.lblName.Text = "Name:"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(12, 368)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 40
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(255, 368)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 39
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(174, 368)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 38
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(93, 368)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 37
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(513, 368)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 36
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmNameAndDaysInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 403)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.tbxName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.cbxGlobal)
        Me.Controls.Add(Me.seDays)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.gcOverview)
        Me.IconOptions.Image = My.Resources.Resources.fensavo_icon
        Me.Name = "frmNameAndDaysInput"
        Me.Text = "frmNameAndDaysInput"
        CType(Me.gcOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gcOverview As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOverview As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblDays As Label
    Friend WithEvents seDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbxGlobal As CheckBox
    Friend WithEvents tbxName As TextBox
    Friend WithEvents lblName As Label
    Friend WithEvents btnUpdate As Button
    Friend WithEvents btnSave_new As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnEdit As Button
    Friend WithEvents btnCancel As Button
End Class
