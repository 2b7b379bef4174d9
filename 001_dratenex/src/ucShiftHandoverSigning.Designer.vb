<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucShiftHandoverSigning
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
        Me.lblSignature = New System.Windows.Forms.Label()
        Me.txtSignature = New System.Windows.Forms.TextBox()
        Me.lblNr_of_operators = New System.Windows.Forms.Label()
        Me.nudNr_of_operators = New System.Windows.Forms.NumericUpDown()
        Me.lblOther_info = New System.Windows.Forms.Label()
        Me.txtOther_info = New System.Windows.Forms.TextBox()
        Me.lblSecurity = New System.Windows.Forms.Label()
        Me.txtSecurity = New System.Windows.Forms.TextBox()
        Me.btnSign = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.nudNr_of_operators, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSignature
        '
        Me.lblSignature.Location = New System.Drawing.Point(12, 15)
        Me.lblSignature.Name = "lblSignature"
        Me.lblSignature.Size = New System.Drawing.Size(130, 20)
        Me.lblSignature.TabIndex = 0
        Me.lblSignature.Text = "Signature"
        '
        'txtSignature
        '
        Me.txtSignature.Location = New System.Drawing.Point(150, 12)
        Me.txtSignature.Name = "txtSignature"
        Me.txtSignature.Size = New System.Drawing.Size(270, 20)
        Me.txtSignature.TabIndex = 1
        '
        'lblNr_of_operators
        '
        Me.lblNr_of_operators.Location = New System.Drawing.Point(12, 45)
        Me.lblNr_of_operators.Name = "lblNr_of_operators"
        Me.lblNr_of_operators.Size = New System.Drawing.Size(130, 20)
        Me.lblNr_of_operators.TabIndex = 2
        Me.lblNr_of_operators.Text = "Operators"
        '
        'nudNr_of_operators
        '
        Me.nudNr_of_operators.Location = New System.Drawing.Point(150, 42)
        Me.nudNr_of_operators.Name = "nudNr_of_operators"
        Me.nudNr_of_operators.Size = New System.Drawing.Size(80, 20)
        Me.nudNr_of_operators.TabIndex = 3
        '
        'lblOther_info
        '
        Me.lblOther_info.Location = New System.Drawing.Point(12, 75)
        Me.lblOther_info.Name = "lblOther_info"
        Me.lblOther_info.Size = New System.Drawing.Size(130, 20)
        Me.lblOther_info.TabIndex = 4
        Me.lblOther_info.Text = "Other"
        '
        'txtOther_info
        '
        Me.txtOther_info.Location = New System.Drawing.Point(150, 72)
        Me.txtOther_info.Multiline = True
        Me.txtOther_info.Name = "txtOther_info"
        Me.txtOther_info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOther_info.Size = New System.Drawing.Size(270, 110)
        Me.txtOther_info.TabIndex = 5
        '
        'lblSecurity
        '
        Me.lblSecurity.Location = New System.Drawing.Point(12, 195)
        Me.lblSecurity.Name = "lblSecurity"
        Me.lblSecurity.Size = New System.Drawing.Size(130, 20)
        Me.lblSecurity.TabIndex = 6
        Me.lblSecurity.Text = "Security"
        '
        'txtSecurity
        '
        Me.txtSecurity.Location = New System.Drawing.Point(150, 192)
        Me.txtSecurity.Multiline = True
        Me.txtSecurity.Name = "txtSecurity"
        Me.txtSecurity.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSecurity.Size = New System.Drawing.Size(270, 110)
        Me.txtSecurity.TabIndex = 7
        '
        'btnSign
        '
        Me.btnSign.Location = New System.Drawing.Point(300, 320)
        Me.btnSign.Name = "btnSign"
        Me.btnSign.Size = New System.Drawing.Size(120, 40)
        Me.btnSign.TabIndex = 8
        Me.btnSign.Text = "Sign"
        Me.btnSign.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 320)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(120, 40)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ucShiftHandoverSigning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSign)
        Me.Controls.Add(Me.txtSecurity)
        Me.Controls.Add(Me.lblSecurity)
        Me.Controls.Add(Me.txtOther_info)
        Me.Controls.Add(Me.lblOther_info)
        Me.Controls.Add(Me.nudNr_of_operators)
        Me.Controls.Add(Me.lblNr_of_operators)
        Me.Controls.Add(Me.txtSignature)
        Me.Controls.Add(Me.lblSignature)
        Me.Name = "ucShiftHandoverSigning"
        Me.Size = New System.Drawing.Size(434, 372)
        CType(Me.nudNr_of_operators, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSignature As System.Windows.Forms.Label
    Friend WithEvents txtSignature As System.Windows.Forms.TextBox
    Friend WithEvents lblNr_of_operators As System.Windows.Forms.Label
    Friend WithEvents nudNr_of_operators As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOther_info As System.Windows.Forms.Label
    Friend WithEvents txtOther_info As System.Windows.Forms.TextBox
    Friend WithEvents lblSecurity As System.Windows.Forms.Label
    Friend WithEvents txtSecurity As System.Windows.Forms.TextBox
    Friend WithEvents btnSign As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
