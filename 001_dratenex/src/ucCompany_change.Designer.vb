<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCompany_change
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
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtOld_company_id = New DevExpress.XtraEditors.TextEdit()
        Me.lblOld_company_ID = New DevExpress.XtraEditors.LabelControl()
        Me.txtNew_company_id = New DevExpress.XtraEditors.TextEdit()
        Me.lblNew_company_id = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtOld_company_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNew_company_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(0, 105)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.TableLayoutPanel1)
        Me.gpbMain.Location = New System.Drawing.Point(0, 11)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(299, 76)
        Me.gpbMain.TabIndex = 8
        Me.gpbMain.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtOld_company_id, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOld_company_ID, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNew_company_id, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNew_company_id, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.75!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 56.25!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(293, 57)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'txtOld_company_id
        '
        Me.txtOld_company_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOld_company_id.Location = New System.Drawing.Point(3, 27)
        Me.txtOld_company_id.Name = "txtOld_company_id"
        Me.txtOld_company_id.Size = New System.Drawing.Size(140, 20)
        Me.txtOld_company_id.TabIndex = 4
        '
        'lblOld_company_ID
        '
        Me.lblOld_company_ID.Location = New System.Drawing.Point(3, 3)
        Me.lblOld_company_ID.Name = "lblOld_company_ID"
        Me.lblOld_company_ID.Size = New System.Drawing.Size(90, 13)
        Me.lblOld_company_ID.TabIndex = 2
        Me.lblOld_company_ID.Text = "Old company_id ID"
        '
        'txtNew_company_id
        '
        Me.txtNew_company_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNew_company_id.Location = New System.Drawing.Point(149, 27)
        Me.txtNew_company_id.Name = "txtNew_company_id"
        Me.txtNew_company_id.Size = New System.Drawing.Size(141, 20)
        Me.txtNew_company_id.TabIndex = 1
        '
        'lblNew_company_id
        '
        Me.lblNew_company_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNew_company_id.Location = New System.Drawing.Point(149, 3)
        Me.lblNew_company_id.Name = "lblNew_company_id"
        Me.lblNew_company_id.Size = New System.Drawing.Size(81, 13)
        Me.lblNew_company_id.TabIndex = 3
        Me.lblNew_company_id.Text = "New company ID"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(221, 105)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        '
        'ucCompany_change
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbMain)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "ucCompany_change"
        Me.Size = New System.Drawing.Size(302, 150)
        Me.gpbMain.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.txtOld_company_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNew_company_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbMain As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblOld_company_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNew_company_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNew_company_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtOld_company_id As DevExpress.XtraEditors.TextEdit
End Class
