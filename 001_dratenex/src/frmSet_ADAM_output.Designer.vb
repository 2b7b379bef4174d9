<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSet_ADAM_output
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gpbADAM_output = New System.Windows.Forms.GroupBox()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtIP_adress = New System.Windows.Forms.TextBox()
        Me.lblIP_adress = New System.Windows.Forms.Label()
        Me.tbpBox_output = New System.Windows.Forms.TabControl()
        Me.tbpADAM_6052 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDO7 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtDO6 = New System.Windows.Forms.TextBox()
        Me.txtDO5 = New System.Windows.Forms.TextBox()
        Me.txtDO4 = New System.Windows.Forms.TextBox()
        Me.txtDO3 = New System.Windows.Forms.TextBox()
        Me.txtDO2 = New System.Windows.Forms.TextBox()
        Me.txtDO1 = New System.Windows.Forms.TextBox()
        Me.txtDO0 = New System.Windows.Forms.TextBox()
        Me.btnDO7 = New System.Windows.Forms.Button()
        Me.btnDO6 = New System.Windows.Forms.Button()
        Me.btnDO5 = New System.Windows.Forms.Button()
        Me.btnDO4 = New System.Windows.Forms.Button()
        Me.btnDO3 = New System.Windows.Forms.Button()
        Me.btnDO1 = New System.Windows.Forms.Button()
        Me.btnDO0 = New System.Windows.Forms.Button()
        Me.lblBox_selection = New System.Windows.Forms.Label()
        Me.cbxBox_selection = New System.Windows.Forms.ComboBox()
        Me.txtState_check_counter = New System.Windows.Forms.TextBox()
        Me.lblState_check_counter = New System.Windows.Forms.Label()
        Me.tmrState_check = New System.Windows.Forms.Timer(Me.components)
        Me.gpbADAM_output.SuspendLayout()
        Me.tbpBox_output.SuspendLayout()
        Me.tbpADAM_6052.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbADAM_output
        '
        Me.gpbADAM_output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbADAM_output.Controls.Add(Me.txtState_check_counter)
        Me.gpbADAM_output.Controls.Add(Me.lblState_check_counter)
        Me.gpbADAM_output.Controls.Add(Me.btnConnect)
        Me.gpbADAM_output.Controls.Add(Me.txtPort)
        Me.gpbADAM_output.Controls.Add(Me.lblPort)
        Me.gpbADAM_output.Controls.Add(Me.txtIP_adress)
        Me.gpbADAM_output.Controls.Add(Me.lblIP_adress)
        Me.gpbADAM_output.Controls.Add(Me.tbpBox_output)
        Me.gpbADAM_output.Controls.Add(Me.lblBox_selection)
        Me.gpbADAM_output.Controls.Add(Me.cbxBox_selection)
        Me.gpbADAM_output.Location = New System.Drawing.Point(0, 0)
        Me.gpbADAM_output.Name = "gpbADAM_output"
        Me.gpbADAM_output.Size = New System.Drawing.Size(651, 606)
        Me.gpbADAM_output.TabIndex = 0
        Me.gpbADAM_output.TabStop = False
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(553, 57)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnConnect.TabIndex = 7
        Me.btnConnect.Text = "Anslut"
        Me.btnConnect.UseVisualStyleBackColor = True
        Me.btnConnect.Visible = False
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(393, 59)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(84, 20)
        Me.txtPort.TabIndex = 6
        Me.txtPort.Text = "502"
        Me.txtPort.Visible = False
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(356, 62)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(26, 13)
        Me.lblPort.TabIndex = 5
        Me.lblPort.Text = "Port"
        Me.lblPort.Visible = False
        '
        'txtIP_adress
        '
        Me.txtIP_adress.Location = New System.Drawing.Point(234, 59)
        Me.txtIP_adress.Name = "txtIP_adress"
        Me.txtIP_adress.Size = New System.Drawing.Size(110, 20)
        Me.txtIP_adress.TabIndex = 4
        Me.txtIP_adress.Text = "172.16.20.65"
        Me.txtIP_adress.Visible = False
        '
        'lblIP_adress
        '
        Me.lblIP_adress.AutoSize = True
        Me.lblIP_adress.Location = New System.Drawing.Point(22, 62)
        Me.lblIP_adress.Name = "lblIP_adress"
        Me.lblIP_adress.Size = New System.Drawing.Size(121, 13)
        Me.lblIP_adress.TabIndex = 3
        Me.lblIP_adress.Text = "IP-nummer att ansluta till"
        Me.lblIP_adress.Visible = False
        '
        'tbpBox_output
        '
        Me.tbpBox_output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tbpBox_output.Controls.Add(Me.tbpADAM_6052)
        Me.tbpBox_output.Location = New System.Drawing.Point(22, 115)
        Me.tbpBox_output.Name = "tbpBox_output"
        Me.tbpBox_output.SelectedIndex = 0
        Me.tbpBox_output.Size = New System.Drawing.Size(610, 477)
        Me.tbpBox_output.TabIndex = 2
        Me.tbpBox_output.Visible = False
        '
        'tbpADAM_6052
        '
        Me.tbpADAM_6052.Controls.Add(Me.Label2)
        Me.tbpADAM_6052.Controls.Add(Me.Label1)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO7)
        Me.tbpADAM_6052.Controls.Add(Me.Button1)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO6)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO5)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO4)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO3)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO2)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO1)
        Me.tbpADAM_6052.Controls.Add(Me.txtDO0)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO7)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO6)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO5)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO4)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO3)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO1)
        Me.tbpADAM_6052.Controls.Add(Me.btnDO0)
        Me.tbpADAM_6052.Location = New System.Drawing.Point(4, 22)
        Me.tbpADAM_6052.Name = "tbpADAM_6052"
        Me.tbpADAM_6052.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpADAM_6052.Size = New System.Drawing.Size(602, 451)
        Me.tbpADAM_6052.TabIndex = 0
        Me.tbpADAM_6052.Text = "ADAM 6052"
        Me.tbpADAM_6052.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(364, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Nuvarande värde"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(182, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Byt värde på utgång"
        '
        'txtDO7
        '
        Me.txtDO7.Location = New System.Drawing.Point(367, 422)
        Me.txtDO7.Name = "txtDO7"
        Me.txtDO7.Size = New System.Drawing.Size(84, 20)
        Me.txtDO7.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(179, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "DO7"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtDO6
        '
        Me.txtDO6.Location = New System.Drawing.Point(367, 361)
        Me.txtDO6.Name = "txtDO6"
        Me.txtDO6.Size = New System.Drawing.Size(84, 20)
        Me.txtDO6.TabIndex = 13
        '
        'txtDO5
        '
        Me.txtDO5.Location = New System.Drawing.Point(367, 307)
        Me.txtDO5.Name = "txtDO5"
        Me.txtDO5.Size = New System.Drawing.Size(84, 20)
        Me.txtDO5.TabIndex = 12
        '
        'txtDO4
        '
        Me.txtDO4.Location = New System.Drawing.Point(367, 251)
        Me.txtDO4.Name = "txtDO4"
        Me.txtDO4.Size = New System.Drawing.Size(84, 20)
        Me.txtDO4.TabIndex = 11
        '
        'txtDO3
        '
        Me.txtDO3.Location = New System.Drawing.Point(367, 199)
        Me.txtDO3.Name = "txtDO3"
        Me.txtDO3.Size = New System.Drawing.Size(84, 20)
        Me.txtDO3.TabIndex = 10
        '
        'txtDO2
        '
        Me.txtDO2.Location = New System.Drawing.Point(367, 149)
        Me.txtDO2.Name = "txtDO2"
        Me.txtDO2.Size = New System.Drawing.Size(84, 20)
        Me.txtDO2.TabIndex = 9
        '
        'txtDO1
        '
        Me.txtDO1.Location = New System.Drawing.Point(367, 99)
        Me.txtDO1.Name = "txtDO1"
        Me.txtDO1.Size = New System.Drawing.Size(84, 20)
        Me.txtDO1.TabIndex = 8
        '
        'txtDO0
        '
        Me.txtDO0.Location = New System.Drawing.Point(367, 51)
        Me.txtDO0.Name = "txtDO0"
        Me.txtDO0.Size = New System.Drawing.Size(84, 20)
        Me.txtDO0.TabIndex = 7
        '
        'btnDO7
        '
        Me.btnDO7.Location = New System.Drawing.Point(179, 357)
        Me.btnDO7.Name = "btnDO7"
        Me.btnDO7.Size = New System.Drawing.Size(106, 23)
        Me.btnDO7.TabIndex = 6
        Me.btnDO7.Text = "DO6"
        Me.btnDO7.UseVisualStyleBackColor = True
        '
        'btnDO6
        '
        Me.btnDO6.Location = New System.Drawing.Point(179, 301)
        Me.btnDO6.Name = "btnDO6"
        Me.btnDO6.Size = New System.Drawing.Size(106, 23)
        Me.btnDO6.TabIndex = 5
        Me.btnDO6.Text = "DO5"
        Me.btnDO6.UseVisualStyleBackColor = True
        '
        'btnDO5
        '
        Me.btnDO5.Location = New System.Drawing.Point(179, 245)
        Me.btnDO5.Name = "btnDO5"
        Me.btnDO5.Size = New System.Drawing.Size(106, 23)
        Me.btnDO5.TabIndex = 4
        Me.btnDO5.Text = "DO4"
        Me.btnDO5.UseVisualStyleBackColor = True
        '
        'btnDO4
        '
        Me.btnDO4.Location = New System.Drawing.Point(179, 195)
        Me.btnDO4.Name = "btnDO4"
        Me.btnDO4.Size = New System.Drawing.Size(106, 23)
        Me.btnDO4.TabIndex = 3
        Me.btnDO4.Text = "DO3"
        Me.btnDO4.UseVisualStyleBackColor = True
        '
        'btnDO3
        '
        Me.btnDO3.Location = New System.Drawing.Point(179, 145)
        Me.btnDO3.Name = "btnDO3"
        Me.btnDO3.Size = New System.Drawing.Size(106, 23)
        Me.btnDO3.TabIndex = 2
        Me.btnDO3.Text = "DO2"
        Me.btnDO3.UseVisualStyleBackColor = True
        '
        'btnDO1
        '
        Me.btnDO1.Location = New System.Drawing.Point(179, 95)
        Me.btnDO1.Name = "btnDO1"
        Me.btnDO1.Size = New System.Drawing.Size(106, 23)
        Me.btnDO1.TabIndex = 1
        Me.btnDO1.Text = "DO1"
        Me.btnDO1.UseVisualStyleBackColor = True
        '
        'btnDO0
        '
        Me.btnDO0.Location = New System.Drawing.Point(179, 49)
        Me.btnDO0.Name = "btnDO0"
        Me.btnDO0.Size = New System.Drawing.Size(106, 23)
        Me.btnDO0.TabIndex = 0
        Me.btnDO0.Text = "DO0"
        Me.btnDO0.UseVisualStyleBackColor = True
        '
        'lblBox_selection
        '
        Me.lblBox_selection.AutoSize = True
        Me.lblBox_selection.Location = New System.Drawing.Point(22, 28)
        Me.lblBox_selection.Name = "lblBox_selection"
        Me.lblBox_selection.Size = New System.Drawing.Size(61, 13)
        Me.lblBox_selection.TabIndex = 1
        Me.lblBox_selection.Text = "Välj box-typ"
        '
        'cbxBox_selection
        '
        Me.cbxBox_selection.FormattingEnabled = True
        Me.cbxBox_selection.Location = New System.Drawing.Point(234, 27)
        Me.cbxBox_selection.Name = "cbxBox_selection"
        Me.cbxBox_selection.Size = New System.Drawing.Size(394, 21)
        Me.cbxBox_selection.TabIndex = 0
        '
        'txtState_check_counter
        '
        Me.txtState_check_counter.Enabled = False
        Me.txtState_check_counter.Location = New System.Drawing.Point(393, 96)
        Me.txtState_check_counter.Name = "txtState_check_counter"
        Me.txtState_check_counter.Size = New System.Drawing.Size(84, 20)
        Me.txtState_check_counter.TabIndex = 9
        '
        'lblState_check_counter
        '
        Me.lblState_check_counter.AutoSize = True
        Me.lblState_check_counter.Location = New System.Drawing.Point(316, 99)
        Me.lblState_check_counter.Name = "lblState_check_counter"
        Me.lblState_check_counter.Size = New System.Drawing.Size(71, 13)
        Me.lblState_check_counter.TabIndex = 8
        Me.lblState_check_counter.Text = "Statuskontroll"
        Me.lblState_check_counter.Visible = False
        '
        'frmSet_ADAM_output
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 618)
        Me.Controls.Add(Me.gpbADAM_output)
        Me.Name = "frmSet_ADAM_output"
        Me.Text = "frmSet_ADAM_output"
        Me.gpbADAM_output.ResumeLayout(False)
        Me.gpbADAM_output.PerformLayout()
        Me.tbpBox_output.ResumeLayout(False)
        Me.tbpADAM_6052.ResumeLayout(False)
        Me.tbpADAM_6052.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbADAM_output As GroupBox
    Friend WithEvents tbpBox_output As TabControl
    Friend WithEvents tbpADAM_6052 As TabPage
    Friend WithEvents txtDO2 As TextBox
    Friend WithEvents txtDO1 As TextBox
    Friend WithEvents txtDO0 As TextBox
    Friend WithEvents btnDO7 As Button
    Friend WithEvents btnDO6 As Button
    Friend WithEvents btnDO5 As Button
    Friend WithEvents btnDO4 As Button
    Friend WithEvents btnDO3 As Button
    Friend WithEvents btnDO1 As Button
    Friend WithEvents btnDO0 As Button
    Friend WithEvents lblBox_selection As Label
    Friend WithEvents cbxBox_selection As ComboBox
    Friend WithEvents txtDO6 As TextBox
    Friend WithEvents txtDO5 As TextBox
    Friend WithEvents txtDO4 As TextBox
    Friend WithEvents txtDO3 As TextBox
    Friend WithEvents txtDO7 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents btnConnect As Button
    Friend WithEvents txtPort As TextBox
    Friend WithEvents lblPort As Label
    Friend WithEvents txtIP_adress As TextBox
    Friend WithEvents lblIP_adress As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtState_check_counter As TextBox
    Friend WithEvents lblState_check_counter As Label
    Friend WithEvents tmrState_check As Timer
End Class
