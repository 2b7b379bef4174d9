<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportOrderResult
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
        Me.lbcParts = New DevExpress.XtraEditors.ListBoxControl()
        Me.lbcCardNo = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblParts = New System.Windows.Forms.Label()
        Me.lblCardno = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        CType(Me.lbcParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbcCardNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbcParts
        '
        Me.lbcParts.Location = New System.Drawing.Point(12, 47)
        Me.lbcParts.Name = "lbcParts"
        Me.lbcParts.Size = New System.Drawing.Size(221, 454)
        Me.lbcParts.TabIndex = 0
        '
        'lbcCardNo
        '
        Me.lbcCardNo.Location = New System.Drawing.Point(239, 47)
        Me.lbcCardNo.Name = "lbcCardNo"
        Me.lbcCardNo.Size = New System.Drawing.Size(221, 454)
        Me.lbcCardNo.TabIndex = 2
        '
        'lblParts
        '
        Me.lblParts.AutoSize = True
        Me.lblParts.Location = New System.Drawing.Point(9, 22)
        Me.lblParts.Name = "lblParts"
        Me.lblParts.Size = New System.Drawing.Size(27, 13)
        Me.lblParts.TabIndex = 3
        Me.lblParts.Text = "part"
        '
        'lblCardno
        '
        Me.lblCardno.AutoSize = True
        Me.lblCardno.Location = New System.Drawing.Point(236, 22)
        Me.lblCardno.Name = "lblCardno"
        Me.lblCardno.Size = New System.Drawing.Size(52, 13)
        Me.lblCardno.TabIndex = 5
        Me.lblCardno.Text = "lblCardno"
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Location = New System.Drawing.Point(9, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(41, 13)
        Me.lblHeader.TabIndex = 6
        Me.lblHeader.Text = "header"
        '
        'frmImportOrderResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 513)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lblCardno)
        Me.Controls.Add(Me.lblParts)
        Me.Controls.Add(Me.lbcCardNo)
        Me.Controls.Add(Me.lbcParts)
        Me.IconOptions.Image = My.Resources.Resources.fensavo_icon
        Me.Name = "frmImportOrderResult"
        Me.Text = "frmImpotOrder"
        CType(Me.lbcParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbcCardNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbcParts As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lbcCardNo As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lblParts As Label
    Friend WithEvents lblCardno As Label
    Friend WithEvents lblHeader As Label
End Class
