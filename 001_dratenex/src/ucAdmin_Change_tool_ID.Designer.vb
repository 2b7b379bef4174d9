<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_Change_tool_ID
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.lblTool_description = New DevExpress.XtraEditors.LabelControl()
        Me.txtTool_description = New DevExpress.XtraEditors.MemoEdit()
        Me.lblTool_ID = New DevExpress.XtraEditors.LabelControl()
        Me.txtTool_ID = New DevExpress.XtraEditors.MemoEdit()
        Me.lblChange_to = New DevExpress.XtraEditors.LabelControl()
        Me.cbxTool_list = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain.SuspendLayout()
        CType(Me.txtTool_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTool_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTool_list.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.lblTool_description)
        Me.gpbMain.Controls.Add(Me.txtTool_description)
        Me.gpbMain.Controls.Add(Me.lblTool_ID)
        Me.gpbMain.Controls.Add(Me.txtTool_ID)
        Me.gpbMain.Controls.Add(Me.lblChange_to)
        Me.gpbMain.Controls.Add(Me.cbxTool_list)
        Me.gpbMain.Location = New System.Drawing.Point(0, 3)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(424, 172)
        Me.gpbMain.TabIndex = 0
        Me.gpbMain.TabStop = False
        '
        'lblTool_description
        '
        Me.lblTool_description.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTool_description.Location = New System.Drawing.Point(213, 127)
        Me.lblTool_description.Name = "lblTool_description"
        Me.lblTool_description.Size = New System.Drawing.Size(96, 13)
        Me.lblTool_description.TabIndex = 5
        Me.lblTool_description.Text = "Verktygsbeskrivning"
        '
        'txtTool_description
        '
        Me.txtTool_description.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTool_description.Location = New System.Drawing.Point(213, 146)
        Me.txtTool_description.Name = "txtTool_description"
        Me.txtTool_description.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTool_description.Properties.WordWrap = False
        Me.txtTool_description.Size = New System.Drawing.Size(205, 20)
        Me.txtTool_description.TabIndex = 4
        '
        'lblTool_ID
        '
        Me.lblTool_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTool_ID.Location = New System.Drawing.Point(10, 127)
        Me.lblTool_ID.Name = "lblTool_ID"
        Me.lblTool_ID.Size = New System.Drawing.Size(53, 13)
        Me.lblTool_ID.TabIndex = 3
        Me.lblTool_ID.Text = "VerktygsID"
        '
        'txtTool_ID
        '
        Me.txtTool_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTool_ID.Location = New System.Drawing.Point(10, 146)
        Me.txtTool_ID.Name = "txtTool_ID"
        Me.txtTool_ID.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTool_ID.Properties.WordWrap = False
        Me.txtTool_ID.Size = New System.Drawing.Size(197, 20)
        Me.txtTool_ID.TabIndex = 2
        '
        'lblChange_to
        '
        Me.lblChange_to.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblChange_to.Appearance.Options.UseTextOptions = True
        Me.lblChange_to.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblChange_to.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblChange_to.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblChange_to.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblChange_to.Location = New System.Drawing.Point(10, 73)
        Me.lblChange_to.Name = "lblChange_to"
        Me.lblChange_to.Size = New System.Drawing.Size(408, 37)
        Me.lblChange_to.TabIndex = 1
        Me.lblChange_to.Text = "is changed to"
        '
        'cbxTool_list
        '
        Me.cbxTool_list.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxTool_list.Location = New System.Drawing.Point(10, 19)
        Me.cbxTool_list.Name = "cbxTool_list"
        Me.cbxTool_list.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTool_list.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbxTool_list.Size = New System.Drawing.Size(408, 20)
        Me.cbxTool_list.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(3, 190)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(111, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(310, 190)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Spara"
        '
        'ucAdmin_Change_tool_ID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbMain)
        Me.Name = "ucAdmin_Change_tool_ID"
        Me.Size = New System.Drawing.Size(425, 221)
        Me.gpbMain.ResumeLayout(False)
        Me.gpbMain.PerformLayout()
        CType(Me.txtTool_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTool_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTool_list.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbMain As GroupBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTool_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTool_ID As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblChange_to As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxTool_list As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtTool_description As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblTool_description As DevExpress.XtraEditors.LabelControl
End Class
