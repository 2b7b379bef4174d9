<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCardNoPicker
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
        Me.txtCardNo = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCardNoSelector = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCardNo
        '
        Me.txtCardNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCardNo.Location = New System.Drawing.Point(0, 0)
        Me.txtCardNo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Properties.AutoHeight = False
        Me.txtCardNo.Size = New System.Drawing.Size(288, 22)
        Me.txtCardNo.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtCardNo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCardNoSelector, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(318, 22)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'btnCardNoSelector
        '
        Me.btnCardNoSelector.Location = New System.Drawing.Point(288, 0)
        Me.btnCardNoSelector.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCardNoSelector.Name = "btnCardNoSelector"
        Me.btnCardNoSelector.Size = New System.Drawing.Size(30, 22)
        Me.btnCardNoSelector.TabIndex = 2
        Me.btnCardNoSelector.Text = "?"
        '
        'ucCardNoPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucCardNoPicker"
        Me.Size = New System.Drawing.Size(318, 22)
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtCardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnCardNoSelector As DevExpress.XtraEditors.SimpleButton
End Class
