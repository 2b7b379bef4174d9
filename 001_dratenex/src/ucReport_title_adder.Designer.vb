<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReport_title_adder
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbReport_add_tag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtReport_title = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.cmbReport_add_tag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReport_title.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmbReport_add_tag, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtReport_title, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(416, 22)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'cmbReport_add_tag
        '
        Me.cmbReport_add_tag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbReport_add_tag.Location = New System.Drawing.Point(386, 0)
        Me.cmbReport_add_tag.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbReport_add_tag.Name = "cmbReport_add_tag"
        Me.cmbReport_add_tag.Properties.AutoHeight = False
        Me.cmbReport_add_tag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbReport_add_tag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbReport_add_tag.Size = New System.Drawing.Size(30, 22)
        Me.cmbReport_add_tag.TabIndex = 0
        '
        'txtReport_title
        '
        Me.txtReport_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReport_title.Location = New System.Drawing.Point(0, 0)
        Me.txtReport_title.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReport_title.Name = "txtReport_title"
        Me.txtReport_title.Properties.AutoHeight = False
        Me.txtReport_title.Size = New System.Drawing.Size(386, 22)
        Me.txtReport_title.TabIndex = 1
        '
        'ucReport_title_adder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucReport_title_adder"
        Me.Size = New System.Drawing.Size(416, 22)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.cmbReport_add_tag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReport_title.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmbReport_add_tag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtReport_title As DevExpress.XtraEditors.TextEdit

End Class
