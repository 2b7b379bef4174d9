<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucMachine_id_change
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
        Me.cbxOld_machine_id = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNew_machine_id = New DevExpress.XtraEditors.TextEdit()
        Me.lblOld_machine_ID = New DevExpress.XtraEditors.LabelControl()
        Me.lblNew_machine_id = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cbxOld_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNew_machine_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMain.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxOld_machine_id
        '
        Me.cbxOld_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOld_machine_id.Location = New System.Drawing.Point(3, 27)
        Me.cbxOld_machine_id.Name = "cbxOld_machine_id"
        Me.cbxOld_machine_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxOld_machine_id.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbxOld_machine_id.Size = New System.Drawing.Size(109, 20)
        Me.cbxOld_machine_id.TabIndex = 0
        '
        'txtNew_machine_id
        '
        Me.txtNew_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNew_machine_id.Location = New System.Drawing.Point(118, 27)
        Me.txtNew_machine_id.Name = "txtNew_machine_id"
        Me.txtNew_machine_id.Size = New System.Drawing.Size(110, 20)
        Me.txtNew_machine_id.TabIndex = 1
        '
        'lblOld_machine_ID
        '
        Me.lblOld_machine_ID.Location = New System.Drawing.Point(3, 3)
        Me.lblOld_machine_ID.Name = "lblOld_machine_ID"
        Me.lblOld_machine_ID.Size = New System.Drawing.Size(72, 13)
        Me.lblOld_machine_ID.TabIndex = 2
        Me.lblOld_machine_ID.Text = "Old machine ID"
        '
        'lblNew_machine_id
        '
        Me.lblNew_machine_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNew_machine_id.Location = New System.Drawing.Point(118, 3)
        Me.lblNew_machine_id.Name = "lblNew_machine_id"
        Me.lblNew_machine_id.Size = New System.Drawing.Size(77, 13)
        Me.lblNew_machine_id.TabIndex = 3
        Me.lblNew_machine_id.Text = "New machine ID"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(162, 85)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.TableLayoutPanel1)
        Me.gpbMain.Location = New System.Drawing.Point(3, 3)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(237, 76)
        Me.gpbMain.TabIndex = 5
        Me.gpbMain.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblOld_machine_ID, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNew_machine_id, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNew_machine_id, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxOld_machine_id, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.75!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 56.25!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(231, 57)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(9, 85)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'ucMachine_id_change
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbMain)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "ucMachine_id_change"
        Me.Size = New System.Drawing.Size(248, 111)
        CType(Me.cbxOld_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNew_machine_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMain.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbxOld_machine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNew_machine_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOld_machine_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNew_machine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbMain As GroupBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
End Class
