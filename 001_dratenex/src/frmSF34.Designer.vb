<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF34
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF34))
        Me.txtSF34_speed = New System.Windows.Forms.TextBox()
        Me.txtSF34_meters_per_roll = New System.Windows.Forms.TextBox()
        Me.txtSF34_run_efficiency = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSF34_calc = New System.Windows.Forms.Button()
        Me.txtSF34_info = New System.Windows.Forms.TextBox()
        Me.btnSF34_edit = New System.Windows.Forms.Button()
        Me.txtSF34_outcome_1_hour = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSF34_outcome_8_hour = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSF34_keyboard = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtSF34_speed
        '
        Me.txtSF34_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSF34_speed.Location = New System.Drawing.Point(130, 31)
        Me.txtSF34_speed.Name = "txtSF34_speed"
        Me.txtSF34_speed.Size = New System.Drawing.Size(157, 38)
        Me.txtSF34_speed.TabIndex = 1
        '
        'txtSF34_meters_per_roll
        '
        Me.txtSF34_meters_per_roll.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSF34_meters_per_roll.Location = New System.Drawing.Point(463, 31)
        Me.txtSF34_meters_per_roll.Name = "txtSF34_meters_per_roll"
        Me.txtSF34_meters_per_roll.Size = New System.Drawing.Size(52, 38)
        Me.txtSF34_meters_per_roll.TabIndex = 2
        '
        'txtSF34_run_efficiency
        '
        Me.txtSF34_run_efficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSF34_run_efficiency.Location = New System.Drawing.Point(689, 34)
        Me.txtSF34_run_efficiency.Name = "txtSF34_run_efficiency"
        Me.txtSF34_run_efficiency.Size = New System.Drawing.Size(102, 38)
        Me.txtSF34_run_efficiency.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(12, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 25)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Hastighet"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(319, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 25)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Meter rulle"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(527, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 25)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Driftsprocent"
        '
        'btnSF34_calc
        '
        Me.btnSF34_calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF34_calc.Location = New System.Drawing.Point(797, 14)
        Me.btnSF34_calc.Name = "btnSF34_calc"
        Me.btnSF34_calc.Size = New System.Drawing.Size(274, 65)
        Me.btnSF34_calc.TabIndex = 4
        Me.btnSF34_calc.Text = "Beräkna"
        '
        'txtSF34_info
        '
        Me.txtSF34_info.AcceptsReturn = True
        Me.txtSF34_info.Enabled = False
        Me.txtSF34_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtSF34_info.Location = New System.Drawing.Point(7, 253)
        Me.txtSF34_info.Multiline = True
        Me.txtSF34_info.Name = "txtSF34_info"
        Me.txtSF34_info.Size = New System.Drawing.Size(1064, 359)
        Me.txtSF34_info.TabIndex = 80
        Me.txtSF34_info.TabStop = False
        '
        'btnSF34_edit
        '
        Me.btnSF34_edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF34_edit.Location = New System.Drawing.Point(7, 139)
        Me.btnSF34_edit.Name = "btnSF34_edit"
        Me.btnSF34_edit.Size = New System.Drawing.Size(172, 39)
        Me.btnSF34_edit.TabIndex = 0
        Me.btnSF34_edit.Text = "Redigera"
        '
        'txtSF34_outcome_1_hour
        '
        Me.txtSF34_outcome_1_hour.Enabled = False
        Me.txtSF34_outcome_1_hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSF34_outcome_1_hour.Location = New System.Drawing.Point(324, 140)
        Me.txtSF34_outcome_1_hour.Name = "txtSF34_outcome_1_hour"
        Me.txtSF34_outcome_1_hour.Size = New System.Drawing.Size(151, 38)
        Me.txtSF34_outcome_1_hour.TabIndex = 82
        Me.txtSF34_outcome_1_hour.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(319, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 25)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "Utfall 1 timme"
        '
        'txtSF34_outcome_8_hour
        '
        Me.txtSF34_outcome_8_hour.Enabled = False
        Me.txtSF34_outcome_8_hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSF34_outcome_8_hour.Location = New System.Drawing.Point(532, 140)
        Me.txtSF34_outcome_8_hour.Name = "txtSF34_outcome_8_hour"
        Me.txtSF34_outcome_8_hour.Size = New System.Drawing.Size(139, 38)
        Me.txtSF34_outcome_8_hour.TabIndex = 84
        Me.txtSF34_outcome_8_hour.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(527, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 25)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Utfall 8 timme"
        '
        'btnSF34_keyboard
        '
        Me.btnSF34_keyboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF34_keyboard.Location = New System.Drawing.Point(797, 112)
        Me.btnSF34_keyboard.Name = "btnSF34_keyboard"
        Me.btnSF34_keyboard.Size = New System.Drawing.Size(274, 65)
        Me.btnSF34_keyboard.TabIndex = 86
        Me.btnSF34_keyboard.Text = "Tangentbord"
        Me.btnSF34_keyboard.Visible = False
        '
        'frmSF34
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1083, 624)
        Me.Controls.Add(Me.btnSF34_keyboard)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSF34_outcome_8_hour)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSF34_outcome_1_hour)
        Me.Controls.Add(Me.btnSF34_edit)
        Me.Controls.Add(Me.txtSF34_info)
        Me.Controls.Add(Me.btnSF34_calc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtSF34_run_efficiency)
        Me.Controls.Add(Me.txtSF34_meters_per_roll)
        Me.Controls.Add(Me.txtSF34_speed)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF34"
        Me.Text = "Utfallsberäkning"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSF34_speed As TextBox
    Friend WithEvents txtSF34_meters_per_roll As TextBox
    Friend WithEvents txtSF34_run_efficiency As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btnSF34_calc As Button
    Friend WithEvents txtSF34_info As TextBox
    Friend WithEvents btnSF34_edit As Button
    Friend WithEvents txtSF34_outcome_1_hour As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtSF34_outcome_8_hour As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents btnSF34_keyboard As Button
End Class
