<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSpecial_characters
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
        Me.gpbSpecial_chars = New System.Windows.Forms.GroupBox()
        Me.flpLayout_panel = New System.Windows.Forms.FlowLayoutPanel()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbSpecial_chars.SuspendLayout()
        Me.gpbHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbSpecial_chars
        '
        Me.gpbSpecial_chars.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSpecial_chars.Controls.Add(Me.flpLayout_panel)
        Me.gpbSpecial_chars.Location = New System.Drawing.Point(6, 81)
        Me.gpbSpecial_chars.Name = "gpbSpecial_chars"
        Me.gpbSpecial_chars.Size = New System.Drawing.Size(493, 229)
        Me.gpbSpecial_chars.TabIndex = 0
        Me.gpbSpecial_chars.TabStop = False
        '
        'flpLayout_panel
        '
        Me.flpLayout_panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flpLayout_panel.Location = New System.Drawing.Point(6, 19)
        Me.flpLayout_panel.Name = "flpLayout_panel"
        Me.flpLayout_panel.Size = New System.Drawing.Size(481, 204)
        Me.flpLayout_panel.TabIndex = 0
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(6, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(493, 72)
        Me.gpbHeader.TabIndex = 1
        Me.gpbHeader.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(6, 19)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New System.Windows.Forms.Padding(3)
        Me.lblHeader.Size = New System.Drawing.Size(105, 35)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(411, 316)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 43)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(6, 316)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 43)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'ucSpecial_characters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.gpbSpecial_chars)
        Me.Name = "ucSpecial_characters"
        Me.Size = New System.Drawing.Size(517, 372)
        Me.gpbSpecial_chars.ResumeLayout(False)
        Me.gpbHeader.ResumeLayout(False)
        Me.gpbHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbSpecial_chars As GroupBox
    Friend WithEvents flpLayout_panel As FlowLayoutPanel
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
