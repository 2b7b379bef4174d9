<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMulti_select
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMulti_select))
        Me.gcChoices = New DevExpress.XtraEditors.GroupControl()
        Me.xsScrollable_choice = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.tblChoices = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcChoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcChoices.SuspendLayout()
        Me.xsScrollable_choice.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcChoices
        '
        Me.gcChoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcChoices.Controls.Add(Me.xsScrollable_choice)
        Me.gcChoices.Location = New System.Drawing.Point(12, 12)
        Me.gcChoices.Name = "gcChoices"
        Me.gcChoices.Size = New System.Drawing.Size(435, 202)
        Me.gcChoices.TabIndex = 1
        Me.gcChoices.Text = "Choice"
        '
        'xsScrollable_choice
        '
        Me.xsScrollable_choice.Controls.Add(Me.tblChoices)
        Me.xsScrollable_choice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xsScrollable_choice.Location = New System.Drawing.Point(2, 20)
        Me.xsScrollable_choice.Name = "xsScrollable_choice"
        Me.xsScrollable_choice.Size = New System.Drawing.Size(431, 180)
        Me.xsScrollable_choice.TabIndex = 0
        '
        'tblChoices
        '
        Me.tblChoices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblChoices.AutoSize = True
        Me.tblChoices.ColumnCount = 2
        Me.tblChoices.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblChoices.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblChoices.Location = New System.Drawing.Point(3, 3)
        Me.tblChoices.Name = "tblChoices"
        Me.tblChoices.RowCount = 2
        Me.tblChoices.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblChoices.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblChoices.Size = New System.Drawing.Size(425, 174)
        Me.tblChoices.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(372, 220)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(12, 220)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'frmMulti_select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 251)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.gcChoices)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMulti_select"
        Me.Text = "Multiselect"
        CType(Me.gcChoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcChoices.ResumeLayout(False)
        Me.xsScrollable_choice.ResumeLayout(False)
        Me.xsScrollable_choice.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcChoices As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xsScrollable_choice As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents tblChoices As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
