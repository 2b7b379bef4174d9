<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcess_values_config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProcess_values_config))
        Me.btnProcess_values_config_save = New System.Windows.Forms.Button()
        Me.btnProcess_values_config_cancel = New System.Windows.Forms.Button()
        Me.lblGraph_1_heading = New System.Windows.Forms.Label()
        Me.cmbGraph_1 = New System.Windows.Forms.ComboBox()
        Me.gpbConsumption_tool_manuell_head = New System.Windows.Forms.GroupBox()
        Me.picConsumption_tool_manuell = New System.Windows.Forms.PictureBox()
        Me.lblProcess_values_config = New System.Windows.Forms.Label()
        Me.cmbGraph_2 = New System.Windows.Forms.ComboBox()
        Me.lblGraph_2_heading = New System.Windows.Forms.Label()
        Me.cmbGraph_3 = New System.Windows.Forms.ComboBox()
        Me.lblGraph_3_heading = New System.Windows.Forms.Label()
        Me.cmbGraph_4 = New System.Windows.Forms.ComboBox()
        Me.lblGraph_4_heading = New System.Windows.Forms.Label()
        Me.txtGraph_1_measured_values = New System.Windows.Forms.TextBox()
        Me.txtGraph_1_min = New System.Windows.Forms.TextBox()
        Me.txtGraph_1_max = New System.Windows.Forms.TextBox()
        Me.txtGraph_2_max = New System.Windows.Forms.TextBox()
        Me.txtGraph_2_min = New System.Windows.Forms.TextBox()
        Me.txtGraph_2_measured_values = New System.Windows.Forms.TextBox()
        Me.txtGraph_3_max = New System.Windows.Forms.TextBox()
        Me.txtGraph_3_min = New System.Windows.Forms.TextBox()
        Me.txtGraph_3_measured_values = New System.Windows.Forms.TextBox()
        Me.txtGraph_4_max = New System.Windows.Forms.TextBox()
        Me.txtGraph_4_min = New System.Windows.Forms.TextBox()
        Me.txtGraph_4_measured_values = New System.Windows.Forms.TextBox()
        Me.lblMin_header = New System.Windows.Forms.Label()
        Me.lblMaximum = New System.Windows.Forms.Label()
        Me.lblMeasured_values = New System.Windows.Forms.Label()
        Me.btnProcess_values_config_keyboard = New System.Windows.Forms.Button()
        Me.gpbConsumption_tool_manuell_head.SuspendLayout()
        CType(Me.picConsumption_tool_manuell, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnProcess_values_config_save
        '
        Me.btnProcess_values_config_save.Location = New System.Drawing.Point(350, 340)
        Me.btnProcess_values_config_save.Name = "btnProcess_values_config_save"
        Me.btnProcess_values_config_save.Size = New System.Drawing.Size(121, 32)
        Me.btnProcess_values_config_save.TabIndex = 0
        Me.btnProcess_values_config_save.Text = "Save"
        Me.btnProcess_values_config_save.UseVisualStyleBackColor = True
        '
        'btnProcess_values_config_cancel
        '
        Me.btnProcess_values_config_cancel.Location = New System.Drawing.Point(514, 340)
        Me.btnProcess_values_config_cancel.Name = "btnProcess_values_config_cancel"
        Me.btnProcess_values_config_cancel.Size = New System.Drawing.Size(121, 32)
        Me.btnProcess_values_config_cancel.TabIndex = 1
        Me.btnProcess_values_config_cancel.Text = "Cancel"
        Me.btnProcess_values_config_cancel.UseVisualStyleBackColor = True
        '
        'lblGraph_1_heading
        '
        Me.lblGraph_1_heading.AutoSize = True
        Me.lblGraph_1_heading.Location = New System.Drawing.Point(17, 118)
        Me.lblGraph_1_heading.Name = "lblGraph_1_heading"
        Me.lblGraph_1_heading.Size = New System.Drawing.Size(45, 13)
        Me.lblGraph_1_heading.TabIndex = 2
        Me.lblGraph_1_heading.Text = "Graph 1"
        '
        'cmbGraph_1
        '
        Me.cmbGraph_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraph_1.FormattingEnabled = True
        Me.cmbGraph_1.Location = New System.Drawing.Point(100, 115)
        Me.cmbGraph_1.Name = "cmbGraph_1"
        Me.cmbGraph_1.Size = New System.Drawing.Size(218, 21)
        Me.cmbGraph_1.TabIndex = 3
        '
        'gpbConsumption_tool_manuell_head
        '
        Me.gpbConsumption_tool_manuell_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbConsumption_tool_manuell_head.Controls.Add(Me.picConsumption_tool_manuell)
        Me.gpbConsumption_tool_manuell_head.Controls.Add(Me.lblProcess_values_config)
        Me.gpbConsumption_tool_manuell_head.Location = New System.Drawing.Point(12, 12)
        Me.gpbConsumption_tool_manuell_head.Name = "gpbConsumption_tool_manuell_head"
        Me.gpbConsumption_tool_manuell_head.Size = New System.Drawing.Size(623, 40)
        Me.gpbConsumption_tool_manuell_head.TabIndex = 99
        Me.gpbConsumption_tool_manuell_head.TabStop = False
        '
        'picConsumption_tool_manuell
        '
        Me.picConsumption_tool_manuell.Image = CType(resources.GetObject("picConsumption_tool_manuell.Image"), System.Drawing.Image)
        Me.picConsumption_tool_manuell.Location = New System.Drawing.Point(8, 11)
        Me.picConsumption_tool_manuell.Name = "picConsumption_tool_manuell"
        Me.picConsumption_tool_manuell.Size = New System.Drawing.Size(30, 25)
        Me.picConsumption_tool_manuell.TabIndex = 1
        Me.picConsumption_tool_manuell.TabStop = False
        '
        'lblProcess_values_config
        '
        Me.lblProcess_values_config.AutoSize = True
        Me.lblProcess_values_config.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_config.Location = New System.Drawing.Point(34, 12)
        Me.lblProcess_values_config.Name = "lblProcess_values_config"
        Me.lblProcess_values_config.Size = New System.Drawing.Size(332, 24)
        Me.lblProcess_values_config.TabIndex = 0
        Me.lblProcess_values_config.Text = "Processvalue graphs configuration"
        '
        'cmbGraph_2
        '
        Me.cmbGraph_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraph_2.FormattingEnabled = True
        Me.cmbGraph_2.Location = New System.Drawing.Point(100, 159)
        Me.cmbGraph_2.Name = "cmbGraph_2"
        Me.cmbGraph_2.Size = New System.Drawing.Size(218, 21)
        Me.cmbGraph_2.TabIndex = 101
        '
        'lblGraph_2_heading
        '
        Me.lblGraph_2_heading.AutoSize = True
        Me.lblGraph_2_heading.Location = New System.Drawing.Point(17, 162)
        Me.lblGraph_2_heading.Name = "lblGraph_2_heading"
        Me.lblGraph_2_heading.Size = New System.Drawing.Size(45, 13)
        Me.lblGraph_2_heading.TabIndex = 100
        Me.lblGraph_2_heading.Text = "Graph 2"
        '
        'cmbGraph_3
        '
        Me.cmbGraph_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraph_3.FormattingEnabled = True
        Me.cmbGraph_3.Location = New System.Drawing.Point(100, 204)
        Me.cmbGraph_3.Name = "cmbGraph_3"
        Me.cmbGraph_3.Size = New System.Drawing.Size(218, 21)
        Me.cmbGraph_3.TabIndex = 103
        '
        'lblGraph_3_heading
        '
        Me.lblGraph_3_heading.AutoSize = True
        Me.lblGraph_3_heading.Location = New System.Drawing.Point(17, 207)
        Me.lblGraph_3_heading.Name = "lblGraph_3_heading"
        Me.lblGraph_3_heading.Size = New System.Drawing.Size(45, 13)
        Me.lblGraph_3_heading.TabIndex = 102
        Me.lblGraph_3_heading.Text = "Graph 3"
        '
        'cmbGraph_4
        '
        Me.cmbGraph_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraph_4.FormattingEnabled = True
        Me.cmbGraph_4.Location = New System.Drawing.Point(100, 253)
        Me.cmbGraph_4.Name = "cmbGraph_4"
        Me.cmbGraph_4.Size = New System.Drawing.Size(218, 21)
        Me.cmbGraph_4.TabIndex = 105
        '
        'lblGraph_4_heading
        '
        Me.lblGraph_4_heading.AutoSize = True
        Me.lblGraph_4_heading.Location = New System.Drawing.Point(17, 256)
        Me.lblGraph_4_heading.Name = "lblGraph_4_heading"
        Me.lblGraph_4_heading.Size = New System.Drawing.Size(45, 13)
        Me.lblGraph_4_heading.TabIndex = 104
        Me.lblGraph_4_heading.Text = "Graph 4"
        '
        'txtGraph_1_measured_values
        '
        Me.txtGraph_1_measured_values.Location = New System.Drawing.Point(356, 115)
        Me.txtGraph_1_measured_values.Name = "txtGraph_1_measured_values"
        Me.txtGraph_1_measured_values.Size = New System.Drawing.Size(115, 20)
        Me.txtGraph_1_measured_values.TabIndex = 106
        '
        'txtGraph_1_min
        '
        Me.txtGraph_1_min.Location = New System.Drawing.Point(486, 115)
        Me.txtGraph_1_min.Name = "txtGraph_1_min"
        Me.txtGraph_1_min.Size = New System.Drawing.Size(63, 20)
        Me.txtGraph_1_min.TabIndex = 107
        '
        'txtGraph_1_max
        '
        Me.txtGraph_1_max.Location = New System.Drawing.Point(557, 115)
        Me.txtGraph_1_max.Name = "txtGraph_1_max"
        Me.txtGraph_1_max.Size = New System.Drawing.Size(76, 20)
        Me.txtGraph_1_max.TabIndex = 108
        '
        'txtGraph_2_max
        '
        Me.txtGraph_2_max.Location = New System.Drawing.Point(557, 159)
        Me.txtGraph_2_max.Name = "txtGraph_2_max"
        Me.txtGraph_2_max.Size = New System.Drawing.Size(76, 20)
        Me.txtGraph_2_max.TabIndex = 111
        '
        'txtGraph_2_min
        '
        Me.txtGraph_2_min.Location = New System.Drawing.Point(486, 159)
        Me.txtGraph_2_min.Name = "txtGraph_2_min"
        Me.txtGraph_2_min.Size = New System.Drawing.Size(63, 20)
        Me.txtGraph_2_min.TabIndex = 110
        '
        'txtGraph_2_measured_values
        '
        Me.txtGraph_2_measured_values.Location = New System.Drawing.Point(356, 159)
        Me.txtGraph_2_measured_values.Name = "txtGraph_2_measured_values"
        Me.txtGraph_2_measured_values.Size = New System.Drawing.Size(115, 20)
        Me.txtGraph_2_measured_values.TabIndex = 109
        '
        'txtGraph_3_max
        '
        Me.txtGraph_3_max.Location = New System.Drawing.Point(557, 204)
        Me.txtGraph_3_max.Name = "txtGraph_3_max"
        Me.txtGraph_3_max.Size = New System.Drawing.Size(76, 20)
        Me.txtGraph_3_max.TabIndex = 114
        '
        'txtGraph_3_min
        '
        Me.txtGraph_3_min.Location = New System.Drawing.Point(486, 204)
        Me.txtGraph_3_min.Name = "txtGraph_3_min"
        Me.txtGraph_3_min.Size = New System.Drawing.Size(63, 20)
        Me.txtGraph_3_min.TabIndex = 113
        '
        'txtGraph_3_measured_values
        '
        Me.txtGraph_3_measured_values.Location = New System.Drawing.Point(356, 204)
        Me.txtGraph_3_measured_values.Name = "txtGraph_3_measured_values"
        Me.txtGraph_3_measured_values.Size = New System.Drawing.Size(115, 20)
        Me.txtGraph_3_measured_values.TabIndex = 112
        '
        'txtGraph_4_max
        '
        Me.txtGraph_4_max.Location = New System.Drawing.Point(557, 253)
        Me.txtGraph_4_max.Name = "txtGraph_4_max"
        Me.txtGraph_4_max.Size = New System.Drawing.Size(76, 20)
        Me.txtGraph_4_max.TabIndex = 117
        '
        'txtGraph_4_min
        '
        Me.txtGraph_4_min.Location = New System.Drawing.Point(486, 253)
        Me.txtGraph_4_min.Name = "txtGraph_4_min"
        Me.txtGraph_4_min.Size = New System.Drawing.Size(63, 20)
        Me.txtGraph_4_min.TabIndex = 116
        '
        'txtGraph_4_measured_values
        '
        Me.txtGraph_4_measured_values.Location = New System.Drawing.Point(356, 253)
        Me.txtGraph_4_measured_values.Name = "txtGraph_4_measured_values"
        Me.txtGraph_4_measured_values.Size = New System.Drawing.Size(115, 20)
        Me.txtGraph_4_measured_values.TabIndex = 115
        '
        'lblMin_header
        '
        Me.lblMin_header.AutoSize = True
        Me.lblMin_header.Location = New System.Drawing.Point(486, 99)
        Me.lblMin_header.Name = "lblMin_header"
        Me.lblMin_header.Size = New System.Drawing.Size(48, 13)
        Me.lblMin_header.TabIndex = 118
        Me.lblMin_header.Text = "Minimum"
        '
        'lblMaximum
        '
        Me.lblMaximum.AutoSize = True
        Me.lblMaximum.Location = New System.Drawing.Point(554, 99)
        Me.lblMaximum.Name = "lblMaximum"
        Me.lblMaximum.Size = New System.Drawing.Size(51, 13)
        Me.lblMaximum.TabIndex = 119
        Me.lblMaximum.Text = "Maximum"
        '
        'lblMeasured_values
        '
        Me.lblMeasured_values.AutoSize = True
        Me.lblMeasured_values.Location = New System.Drawing.Point(353, 99)
        Me.lblMeasured_values.Name = "lblMeasured_values"
        Me.lblMeasured_values.Size = New System.Drawing.Size(74, 13)
        Me.lblMeasured_values.TabIndex = 120
        Me.lblMeasured_values.Text = "Shown values"
        '
        'btnProcess_values_config_keyboard
        '
        Me.btnProcess_values_config_keyboard.Location = New System.Drawing.Point(100, 340)
        Me.btnProcess_values_config_keyboard.Name = "btnProcess_values_config_keyboard"
        Me.btnProcess_values_config_keyboard.Size = New System.Drawing.Size(121, 32)
        Me.btnProcess_values_config_keyboard.TabIndex = 121
        Me.btnProcess_values_config_keyboard.Text = "Keyboard"
        Me.btnProcess_values_config_keyboard.UseVisualStyleBackColor = True
        '
        'frmProcess_values_config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 393)
        Me.Controls.Add(Me.btnProcess_values_config_keyboard)
        Me.Controls.Add(Me.lblMeasured_values)
        Me.Controls.Add(Me.lblMaximum)
        Me.Controls.Add(Me.lblMin_header)
        Me.Controls.Add(Me.txtGraph_4_max)
        Me.Controls.Add(Me.txtGraph_4_min)
        Me.Controls.Add(Me.txtGraph_4_measured_values)
        Me.Controls.Add(Me.txtGraph_3_max)
        Me.Controls.Add(Me.txtGraph_3_min)
        Me.Controls.Add(Me.txtGraph_3_measured_values)
        Me.Controls.Add(Me.txtGraph_2_max)
        Me.Controls.Add(Me.txtGraph_2_min)
        Me.Controls.Add(Me.txtGraph_2_measured_values)
        Me.Controls.Add(Me.txtGraph_1_max)
        Me.Controls.Add(Me.txtGraph_1_min)
        Me.Controls.Add(Me.txtGraph_1_measured_values)
        Me.Controls.Add(Me.cmbGraph_4)
        Me.Controls.Add(Me.lblGraph_4_heading)
        Me.Controls.Add(Me.cmbGraph_3)
        Me.Controls.Add(Me.lblGraph_3_heading)
        Me.Controls.Add(Me.cmbGraph_2)
        Me.Controls.Add(Me.lblGraph_2_heading)
        Me.Controls.Add(Me.gpbConsumption_tool_manuell_head)
        Me.Controls.Add(Me.cmbGraph_1)
        Me.Controls.Add(Me.lblGraph_1_heading)
        Me.Controls.Add(Me.btnProcess_values_config_cancel)
        Me.Controls.Add(Me.btnProcess_values_config_save)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProcess_values_config"
        Me.Text = "frmProcess_values_config"
        Me.gpbConsumption_tool_manuell_head.ResumeLayout(False)
        Me.gpbConsumption_tool_manuell_head.PerformLayout()
        CType(Me.picConsumption_tool_manuell, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnProcess_values_config_save As Button
    Friend WithEvents btnProcess_values_config_cancel As Button
    Friend WithEvents lblGraph_1_heading As Label
    Friend WithEvents cmbGraph_1 As ComboBox
    Friend WithEvents gpbConsumption_tool_manuell_head As GroupBox
    Friend WithEvents picConsumption_tool_manuell As PictureBox
    Friend WithEvents lblProcess_values_config As Label
    Friend WithEvents cmbGraph_2 As ComboBox
    Friend WithEvents lblGraph_2_heading As Label
    Friend WithEvents cmbGraph_3 As ComboBox
    Friend WithEvents lblGraph_3_heading As Label
    Friend WithEvents cmbGraph_4 As ComboBox
    Friend WithEvents lblGraph_4_heading As Label
    Friend WithEvents txtGraph_1_measured_values As TextBox
    Friend WithEvents txtGraph_1_min As TextBox
    Friend WithEvents txtGraph_1_max As TextBox
    Friend WithEvents txtGraph_2_max As TextBox
    Friend WithEvents txtGraph_2_min As TextBox
    Friend WithEvents txtGraph_2_measured_values As TextBox
    Friend WithEvents txtGraph_3_max As TextBox
    Friend WithEvents txtGraph_3_min As TextBox
    Friend WithEvents txtGraph_3_measured_values As TextBox
    Friend WithEvents txtGraph_4_max As TextBox
    Friend WithEvents txtGraph_4_min As TextBox
    Friend WithEvents txtGraph_4_measured_values As TextBox
    Friend WithEvents lblMin_header As Label
    Friend WithEvents lblMaximum As Label
    Friend WithEvents lblMeasured_values As Label
    Friend WithEvents btnProcess_values_config_keyboard As Button
End Class
