<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuggestedScrap_SF17
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSuggestedScrap_SF17))
        Me.gpbSuggested_scrap = New System.Windows.Forms.GroupBox()
        Me.btnRe_plasted_rolls = New System.Windows.Forms.Button()
        Me.txtRe_plasted_rolls = New System.Windows.Forms.TextBox()
        Me.btnScrap_qty_after_oven = New System.Windows.Forms.Button()
        Me.txtScrap_qty_after_oven = New System.Windows.Forms.TextBox()
        Me.txtSuggested_scrap_qty_formula = New System.Windows.Forms.Label()
        Me.btnSuggested_scrap_cancel = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_C = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_0 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_3 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_2 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_1 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_6 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_5 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_4 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_9 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_8 = New System.Windows.Forms.Button()
        Me.btnSuggested_scrap_key_7 = New System.Windows.Forms.Button()
        Me.btnReport_scrap = New System.Windows.Forms.Button()
        Me.txtSuggested_scrap_qty = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gpbSuggested_scrap.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbSuggested_scrap
        '
        Me.gpbSuggested_scrap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSuggested_scrap.Controls.Add(Me.Button1)
        Me.gpbSuggested_scrap.Controls.Add(Me.GroupBox3)
        Me.gpbSuggested_scrap.Controls.Add(Me.GroupBox2)
        Me.gpbSuggested_scrap.Controls.Add(Me.GroupBox1)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_cancel)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_C)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_0)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_3)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_2)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_1)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_6)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_5)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_4)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_9)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_8)
        Me.gpbSuggested_scrap.Controls.Add(Me.btnSuggested_scrap_key_7)
        Me.gpbSuggested_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.gpbSuggested_scrap.Location = New System.Drawing.Point(12, 2)
        Me.gpbSuggested_scrap.Name = "gpbSuggested_scrap"
        Me.gpbSuggested_scrap.Size = New System.Drawing.Size(566, 551)
        Me.gpbSuggested_scrap.TabIndex = 0
        Me.gpbSuggested_scrap.TabStop = False
        '
        'btnRe_plasted_rolls
        '
        Me.btnRe_plasted_rolls.Location = New System.Drawing.Point(256, 24)
        Me.btnRe_plasted_rolls.Name = "btnRe_plasted_rolls"
        Me.btnRe_plasted_rolls.Size = New System.Drawing.Size(278, 33)
        Me.btnRe_plasted_rolls.TabIndex = 138
        Me.btnRe_plasted_rolls.Text = "Spara rapportering"
        Me.btnRe_plasted_rolls.UseVisualStyleBackColor = True
        '
        'txtRe_plasted_rolls
        '
        Me.txtRe_plasted_rolls.Location = New System.Drawing.Point(6, 28)
        Me.txtRe_plasted_rolls.Name = "txtRe_plasted_rolls"
        Me.txtRe_plasted_rolls.Size = New System.Drawing.Size(125, 29)
        Me.txtRe_plasted_rolls.TabIndex = 137
        '
        'btnScrap_qty_after_oven
        '
        Me.btnScrap_qty_after_oven.Location = New System.Drawing.Point(258, 23)
        Me.btnScrap_qty_after_oven.Name = "btnScrap_qty_after_oven"
        Me.btnScrap_qty_after_oven.Size = New System.Drawing.Size(278, 33)
        Me.btnScrap_qty_after_oven.TabIndex = 136
        Me.btnScrap_qty_after_oven.Text = "Spara kassation"
        Me.btnScrap_qty_after_oven.UseVisualStyleBackColor = True
        '
        'txtScrap_qty_after_oven
        '
        Me.txtScrap_qty_after_oven.Location = New System.Drawing.Point(6, 24)
        Me.txtScrap_qty_after_oven.Name = "txtScrap_qty_after_oven"
        Me.txtScrap_qty_after_oven.Size = New System.Drawing.Size(125, 29)
        Me.txtScrap_qty_after_oven.TabIndex = 135
        '
        'txtSuggested_scrap_qty_formula
        '
        Me.txtSuggested_scrap_qty_formula.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSuggested_scrap_qty_formula.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtSuggested_scrap_qty_formula.Location = New System.Drawing.Point(7, 25)
        Me.txtSuggested_scrap_qty_formula.Name = "txtSuggested_scrap_qty_formula"
        Me.txtSuggested_scrap_qty_formula.Size = New System.Drawing.Size(528, 91)
        Me.txtSuggested_scrap_qty_formula.TabIndex = 134
        Me.txtSuggested_scrap_qty_formula.Text = resources.GetString("txtSuggested_scrap_qty_formula.Text")
        '
        'btnSuggested_scrap_cancel
        '
        Me.btnSuggested_scrap_cancel.Location = New System.Drawing.Point(264, 510)
        Me.btnSuggested_scrap_cancel.Name = "btnSuggested_scrap_cancel"
        Me.btnSuggested_scrap_cancel.Size = New System.Drawing.Size(108, 35)
        Me.btnSuggested_scrap_cancel.TabIndex = 133
        Me.btnSuggested_scrap_cancel.Text = "Avbryt"
        Me.btnSuggested_scrap_cancel.UseVisualStyleBackColor = True
        '
        'btnSuggested_scrap_key_C
        '
        Me.btnSuggested_scrap_key_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_C.Location = New System.Drawing.Point(179, 495)
        Me.btnSuggested_scrap_key_C.Name = "btnSuggested_scrap_key_C"
        Me.btnSuggested_scrap_key_C.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_C.TabIndex = 132
        Me.btnSuggested_scrap_key_C.Text = "C"
        '
        'btnSuggested_scrap_key_0
        '
        Me.btnSuggested_scrap_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_0.Location = New System.Drawing.Point(99, 495)
        Me.btnSuggested_scrap_key_0.Name = "btnSuggested_scrap_key_0"
        Me.btnSuggested_scrap_key_0.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_0.TabIndex = 131
        Me.btnSuggested_scrap_key_0.Text = "0"
        '
        'btnSuggested_scrap_key_3
        '
        Me.btnSuggested_scrap_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_3.Location = New System.Drawing.Point(179, 437)
        Me.btnSuggested_scrap_key_3.Name = "btnSuggested_scrap_key_3"
        Me.btnSuggested_scrap_key_3.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_3.TabIndex = 130
        Me.btnSuggested_scrap_key_3.Text = "3"
        '
        'btnSuggested_scrap_key_2
        '
        Me.btnSuggested_scrap_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_2.Location = New System.Drawing.Point(99, 437)
        Me.btnSuggested_scrap_key_2.Name = "btnSuggested_scrap_key_2"
        Me.btnSuggested_scrap_key_2.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_2.TabIndex = 129
        Me.btnSuggested_scrap_key_2.Text = "2"
        '
        'btnSuggested_scrap_key_1
        '
        Me.btnSuggested_scrap_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_1.Location = New System.Drawing.Point(19, 437)
        Me.btnSuggested_scrap_key_1.Name = "btnSuggested_scrap_key_1"
        Me.btnSuggested_scrap_key_1.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_1.TabIndex = 128
        Me.btnSuggested_scrap_key_1.Text = "1"
        '
        'btnSuggested_scrap_key_6
        '
        Me.btnSuggested_scrap_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_6.Location = New System.Drawing.Point(179, 377)
        Me.btnSuggested_scrap_key_6.Name = "btnSuggested_scrap_key_6"
        Me.btnSuggested_scrap_key_6.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_6.TabIndex = 127
        Me.btnSuggested_scrap_key_6.Text = "6"
        '
        'btnSuggested_scrap_key_5
        '
        Me.btnSuggested_scrap_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_5.Location = New System.Drawing.Point(99, 377)
        Me.btnSuggested_scrap_key_5.Name = "btnSuggested_scrap_key_5"
        Me.btnSuggested_scrap_key_5.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_5.TabIndex = 126
        Me.btnSuggested_scrap_key_5.Text = "5"
        '
        'btnSuggested_scrap_key_4
        '
        Me.btnSuggested_scrap_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_4.Location = New System.Drawing.Point(19, 377)
        Me.btnSuggested_scrap_key_4.Name = "btnSuggested_scrap_key_4"
        Me.btnSuggested_scrap_key_4.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_4.TabIndex = 125
        Me.btnSuggested_scrap_key_4.Text = "4"
        '
        'btnSuggested_scrap_key_9
        '
        Me.btnSuggested_scrap_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_9.Location = New System.Drawing.Point(179, 317)
        Me.btnSuggested_scrap_key_9.Name = "btnSuggested_scrap_key_9"
        Me.btnSuggested_scrap_key_9.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_9.TabIndex = 124
        Me.btnSuggested_scrap_key_9.Text = "9"
        '
        'btnSuggested_scrap_key_8
        '
        Me.btnSuggested_scrap_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_8.Location = New System.Drawing.Point(99, 317)
        Me.btnSuggested_scrap_key_8.Name = "btnSuggested_scrap_key_8"
        Me.btnSuggested_scrap_key_8.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_8.TabIndex = 123
        Me.btnSuggested_scrap_key_8.Text = "8"
        '
        'btnSuggested_scrap_key_7
        '
        Me.btnSuggested_scrap_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuggested_scrap_key_7.Location = New System.Drawing.Point(19, 317)
        Me.btnSuggested_scrap_key_7.Name = "btnSuggested_scrap_key_7"
        Me.btnSuggested_scrap_key_7.Size = New System.Drawing.Size(70, 50)
        Me.btnSuggested_scrap_key_7.TabIndex = 122
        Me.btnSuggested_scrap_key_7.Text = "7"
        '
        'btnReport_scrap
        '
        Me.btnReport_scrap.Location = New System.Drawing.Point(257, 118)
        Me.btnReport_scrap.Name = "btnReport_scrap"
        Me.btnReport_scrap.Size = New System.Drawing.Size(278, 33)
        Me.btnReport_scrap.TabIndex = 2
        Me.btnReport_scrap.Text = "Kassera"
        Me.btnReport_scrap.UseVisualStyleBackColor = True
        '
        'txtSuggested_scrap_qty
        '
        Me.txtSuggested_scrap_qty.Location = New System.Drawing.Point(5, 119)
        Me.txtSuggested_scrap_qty.Name = "txtSuggested_scrap_qty"
        Me.txtSuggested_scrap_qty.Size = New System.Drawing.Size(125, 29)
        Me.txtSuggested_scrap_qty.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtSuggested_scrap_qty_formula)
        Me.GroupBox1.Controls.Add(Me.txtSuggested_scrap_qty)
        Me.GroupBox1.Controls.Add(Me.btnReport_scrap)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(541, 160)
        Me.GroupBox1.TabIndex = 139
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Föreslagen kassation i maskin rlr"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtRe_plasted_rolls)
        Me.GroupBox2.Controls.Add(Me.btnRe_plasted_rolls)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(540, 67)
        Me.GroupBox2.TabIndex = 140
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Antal omplastade rullar"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtScrap_qty_after_oven)
        Me.GroupBox3.Controls.Add(Me.btnScrap_qty_after_oven)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(541, 63)
        Me.GroupBox3.TabIndex = 141
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kassation efter ugn"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(438, 507)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 35)
        Me.Button1.TabIndex = 142
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmSuggestedScrap_SF17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 559)
        Me.Controls.Add(Me.gpbSuggested_scrap)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(606, 598)
        Me.MinimumSize = New System.Drawing.Size(606, 598)
        Me.Name = "frmSuggestedScrap_SF17"
        Me.Text = "frmSuggestedScrap_SF17"
        Me.gpbSuggested_scrap.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbSuggested_scrap As System.Windows.Forms.GroupBox
    Friend WithEvents txtSuggested_scrap_qty As System.Windows.Forms.TextBox
    Friend WithEvents btnReport_scrap As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_C As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_0 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_3 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_2 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_1 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_6 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_5 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_4 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_9 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_8 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_key_7 As System.Windows.Forms.Button
    Friend WithEvents btnSuggested_scrap_cancel As System.Windows.Forms.Button
    Friend WithEvents txtSuggested_scrap_qty_formula As Label
    Friend WithEvents btnRe_plasted_rolls As Button
    Friend WithEvents txtRe_plasted_rolls As TextBox
    Friend WithEvents btnScrap_qty_after_oven As Button
    Friend WithEvents txtScrap_qty_after_oven As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button1 As Button
End Class
