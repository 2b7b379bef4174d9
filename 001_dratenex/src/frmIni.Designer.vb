<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIni
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIni))
        Me.txtCompany_id = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtSlide_show = New System.Windows.Forms.TextBox()
        Me.lblCompany_id = New System.Windows.Forms.Label()
        Me.lblCompany_key = New System.Windows.Forms.Label()
        Me.lblSlide_show_id = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.gpbSlide_settings = New System.Windows.Forms.GroupBox()
        Me.btnIni_clear_xml_files = New System.Windows.Forms.Button()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.btnClear_ini = New System.Windows.Forms.Button()
        Me.gpbProxy_settings = New System.Windows.Forms.GroupBox()
        Me.btnSave_proxy = New System.Windows.Forms.Button()
        Me.cbxProxy_settings_on_off = New System.Windows.Forms.CheckBox()
        Me.lblProxy_settings_on_off = New System.Windows.Forms.Label()
        Me.txtProxy_settings_port = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_port = New System.Windows.Forms.Label()
        Me.txtProxy_settings_domain = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_domain = New System.Windows.Forms.Label()
        Me.txtProxy_settings_IP_address = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_IP_address = New System.Windows.Forms.Label()
        Me.txtProxy_settings_password = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_password = New System.Windows.Forms.Label()
        Me.txtProxy_settings_user = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_user = New System.Windows.Forms.Label()
        Me.chkDbg_setting = New System.Windows.Forms.CheckBox()
        Me.lblDbg_setting = New System.Windows.Forms.Label()
        Me.gpbSlide_settings.SuspendLayout()
        Me.gpbProxy_settings.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCompany_id
        '
        Me.txtCompany_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompany_id.Location = New System.Drawing.Point(170, 25)
        Me.txtCompany_id.Name = "txtCompany_id"
        Me.txtCompany_id.Size = New System.Drawing.Size(163, 26)
        Me.txtCompany_id.TabIndex = 0
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(170, 57)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(163, 26)
        Me.txtPassword.TabIndex = 1
        '
        'txtSlide_show
        '
        Me.txtSlide_show.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSlide_show.Location = New System.Drawing.Point(170, 89)
        Me.txtSlide_show.Name = "txtSlide_show"
        Me.txtSlide_show.Size = New System.Drawing.Size(163, 26)
        Me.txtSlide_show.TabIndex = 2
        '
        'lblCompany_id
        '
        Me.lblCompany_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany_id.Location = New System.Drawing.Point(6, 25)
        Me.lblCompany_id.Name = "lblCompany_id"
        Me.lblCompany_id.Size = New System.Drawing.Size(144, 26)
        Me.lblCompany_id.TabIndex = 3
        Me.lblCompany_id.Text = "Företags id"
        '
        'lblCompany_key
        '
        Me.lblCompany_key.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany_key.Location = New System.Drawing.Point(6, 60)
        Me.lblCompany_key.Name = "lblCompany_key"
        Me.lblCompany_key.Size = New System.Drawing.Size(144, 26)
        Me.lblCompany_key.TabIndex = 4
        Me.lblCompany_key.Text = "Lösenord"
        '
        'lblSlide_show_id
        '
        Me.lblSlide_show_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlide_show_id.Location = New System.Drawing.Point(6, 92)
        Me.lblSlide_show_id.Name = "lblSlide_show_id"
        Me.lblSlide_show_id.Size = New System.Drawing.Size(144, 26)
        Me.lblSlide_show_id.TabIndex = 5
        Me.lblSlide_show_id.Text = "Slideshow id"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(256, 161)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(84, 38)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Spara"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'gpbSlide_settings
        '
        Me.gpbSlide_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSlide_settings.Controls.Add(Me.chkDbg_setting)
        Me.gpbSlide_settings.Controls.Add(Me.lblDbg_setting)
        Me.gpbSlide_settings.Controls.Add(Me.btnIni_clear_xml_files)
        Me.gpbSlide_settings.Controls.Add(Me.btnDownload)
        Me.gpbSlide_settings.Controls.Add(Me.btnClear_ini)
        Me.gpbSlide_settings.Controls.Add(Me.lblCompany_id)
        Me.gpbSlide_settings.Controls.Add(Me.btnSave)
        Me.gpbSlide_settings.Controls.Add(Me.txtCompany_id)
        Me.gpbSlide_settings.Controls.Add(Me.lblSlide_show_id)
        Me.gpbSlide_settings.Controls.Add(Me.txtPassword)
        Me.gpbSlide_settings.Controls.Add(Me.lblCompany_key)
        Me.gpbSlide_settings.Controls.Add(Me.txtSlide_show)
        Me.gpbSlide_settings.Location = New System.Drawing.Point(10, 12)
        Me.gpbSlide_settings.Name = "gpbSlide_settings"
        Me.gpbSlide_settings.Size = New System.Drawing.Size(346, 209)
        Me.gpbSlide_settings.TabIndex = 7
        Me.gpbSlide_settings.TabStop = False
        Me.gpbSlide_settings.Text = "Inställningar"
        '
        'btnIni_clear_xml_files
        '
        Me.btnIni_clear_xml_files.Location = New System.Drawing.Point(156, 161)
        Me.btnIni_clear_xml_files.Name = "btnIni_clear_xml_files"
        Me.btnIni_clear_xml_files.Size = New System.Drawing.Size(70, 38)
        Me.btnIni_clear_xml_files.TabIndex = 8
        Me.btnIni_clear_xml_files.Text = "Rensa XML-filer"
        Me.btnIni_clear_xml_files.UseVisualStyleBackColor = True
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(78, 161)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(72, 38)
        Me.btnDownload.TabIndex = 7
        Me.btnDownload.Text = "Ladda ner ny version"
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'btnClear_ini
        '
        Me.btnClear_ini.Location = New System.Drawing.Point(6, 161)
        Me.btnClear_ini.Name = "btnClear_ini"
        Me.btnClear_ini.Size = New System.Drawing.Size(66, 38)
        Me.btnClear_ini.TabIndex = 6
        Me.btnClear_ini.Text = "Rensa startfil"
        Me.btnClear_ini.UseVisualStyleBackColor = True
        '
        'gpbProxy_settings
        '
        Me.gpbProxy_settings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbProxy_settings.Controls.Add(Me.btnSave_proxy)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_user)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_user)
        Me.gpbProxy_settings.Location = New System.Drawing.Point(10, 227)
        Me.gpbProxy_settings.Name = "gpbProxy_settings"
        Me.gpbProxy_settings.Size = New System.Drawing.Size(346, 262)
        Me.gpbProxy_settings.TabIndex = 86
        Me.gpbProxy_settings.TabStop = False
        Me.gpbProxy_settings.Text = "Proxy inställningar"
        '
        'btnSave_proxy
        '
        Me.btnSave_proxy.Location = New System.Drawing.Point(170, 209)
        Me.btnSave_proxy.Name = "btnSave_proxy"
        Me.btnSave_proxy.Size = New System.Drawing.Size(115, 38)
        Me.btnSave_proxy.TabIndex = 10
        Me.btnSave_proxy.Text = "Spara"
        Me.btnSave_proxy.UseVisualStyleBackColor = True
        '
        'cbxProxy_settings_on_off
        '
        Me.cbxProxy_settings_on_off.AutoSize = True
        Me.cbxProxy_settings_on_off.Location = New System.Drawing.Point(170, 179)
        Me.cbxProxy_settings_on_off.Name = "cbxProxy_settings_on_off"
        Me.cbxProxy_settings_on_off.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_on_off.TabIndex = 9
        Me.cbxProxy_settings_on_off.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_on_off
        '
        Me.lblProxy_settings_on_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_on_off.Location = New System.Drawing.Point(6, 174)
        Me.lblProxy_settings_on_off.Name = "lblProxy_settings_on_off"
        Me.lblProxy_settings_on_off.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_on_off.TabIndex = 119
        Me.lblProxy_settings_on_off.Text = "On/off"
        '
        'txtProxy_settings_port
        '
        Me.txtProxy_settings_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProxy_settings_port.Location = New System.Drawing.Point(170, 147)
        Me.txtProxy_settings_port.Name = "txtProxy_settings_port"
        Me.txtProxy_settings_port.Size = New System.Drawing.Size(161, 26)
        Me.txtProxy_settings_port.TabIndex = 8
        '
        'lblProxy_settings_port
        '
        Me.lblProxy_settings_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_port.Location = New System.Drawing.Point(6, 150)
        Me.lblProxy_settings_port.Name = "lblProxy_settings_port"
        Me.lblProxy_settings_port.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_port.TabIndex = 118
        Me.lblProxy_settings_port.Text = "Port number"
        '
        'txtProxy_settings_domain
        '
        Me.txtProxy_settings_domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProxy_settings_domain.Location = New System.Drawing.Point(170, 83)
        Me.txtProxy_settings_domain.Name = "txtProxy_settings_domain"
        Me.txtProxy_settings_domain.Size = New System.Drawing.Size(161, 26)
        Me.txtProxy_settings_domain.TabIndex = 6
        '
        'lblProxy_settings_domain
        '
        Me.lblProxy_settings_domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_domain.Location = New System.Drawing.Point(6, 86)
        Me.lblProxy_settings_domain.Name = "lblProxy_settings_domain"
        Me.lblProxy_settings_domain.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_domain.TabIndex = 116
        Me.lblProxy_settings_domain.Text = "Domain"
        '
        'txtProxy_settings_IP_address
        '
        Me.txtProxy_settings_IP_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProxy_settings_IP_address.Location = New System.Drawing.Point(170, 115)
        Me.txtProxy_settings_IP_address.Name = "txtProxy_settings_IP_address"
        Me.txtProxy_settings_IP_address.Size = New System.Drawing.Size(161, 26)
        Me.txtProxy_settings_IP_address.TabIndex = 7
        '
        'lblProxy_settings_IP_address
        '
        Me.lblProxy_settings_IP_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_IP_address.Location = New System.Drawing.Point(6, 118)
        Me.lblProxy_settings_IP_address.Name = "lblProxy_settings_IP_address"
        Me.lblProxy_settings_IP_address.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_IP_address.TabIndex = 114
        Me.lblProxy_settings_IP_address.Text = "IP address"
        '
        'txtProxy_settings_password
        '
        Me.txtProxy_settings_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProxy_settings_password.Location = New System.Drawing.Point(170, 51)
        Me.txtProxy_settings_password.Name = "txtProxy_settings_password"
        Me.txtProxy_settings_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtProxy_settings_password.Size = New System.Drawing.Size(161, 26)
        Me.txtProxy_settings_password.TabIndex = 5
        '
        'lblProxy_settings_password
        '
        Me.lblProxy_settings_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_password.Location = New System.Drawing.Point(6, 54)
        Me.lblProxy_settings_password.Name = "lblProxy_settings_password"
        Me.lblProxy_settings_password.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_password.TabIndex = 112
        Me.lblProxy_settings_password.Text = "Password"
        '
        'txtProxy_settings_user
        '
        Me.txtProxy_settings_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProxy_settings_user.Location = New System.Drawing.Point(170, 19)
        Me.txtProxy_settings_user.Name = "txtProxy_settings_user"
        Me.txtProxy_settings_user.Size = New System.Drawing.Size(161, 26)
        Me.txtProxy_settings_user.TabIndex = 4
        '
        'lblProxy_settings_user
        '
        Me.lblProxy_settings_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_user.Location = New System.Drawing.Point(6, 22)
        Me.lblProxy_settings_user.Name = "lblProxy_settings_user"
        Me.lblProxy_settings_user.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_user.TabIndex = 86
        Me.lblProxy_settings_user.Text = "Username"
        '
        'chkDbg_setting
        '
        Me.chkDbg_setting.AutoSize = True
        Me.chkDbg_setting.Location = New System.Drawing.Point(170, 123)
        Me.chkDbg_setting.Name = "chkDbg_setting"
        Me.chkDbg_setting.Size = New System.Drawing.Size(15, 14)
        Me.chkDbg_setting.TabIndex = 120
        Me.chkDbg_setting.UseVisualStyleBackColor = True
        '
        'lblDbg_setting
        '
        Me.lblDbg_setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbg_setting.Location = New System.Drawing.Point(6, 118)
        Me.lblDbg_setting.Name = "lblDbg_setting"
        Me.lblDbg_setting.Size = New System.Drawing.Size(158, 19)
        Me.lblDbg_setting.TabIndex = 121
        Me.lblDbg_setting.Text = "Debugmode"
        '
        'frmIni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 500)
        Me.Controls.Add(Me.gpbProxy_settings)
        Me.Controls.Add(Me.gpbSlide_settings)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmIni"
        Me.Text = "fensavo - Ini"
        Me.TopMost = True
        Me.gpbSlide_settings.ResumeLayout(False)
        Me.gpbSlide_settings.PerformLayout()
        Me.gpbProxy_settings.ResumeLayout(False)
        Me.gpbProxy_settings.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCompany_id As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtSlide_show As System.Windows.Forms.TextBox
    Friend WithEvents lblCompany_id As System.Windows.Forms.Label
    Friend WithEvents lblCompany_key As System.Windows.Forms.Label
    Friend WithEvents lblSlide_show_id As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents gpbSlide_settings As System.Windows.Forms.GroupBox
    Friend WithEvents gpbProxy_settings As System.Windows.Forms.GroupBox
    Friend WithEvents cbxProxy_settings_on_off As System.Windows.Forms.CheckBox
    Friend WithEvents lblProxy_settings_on_off As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_port As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_port As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_domain As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_domain As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_IP_address As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_IP_address As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_password As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_password As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_user As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_user As System.Windows.Forms.Label
    Friend WithEvents btnSave_proxy As System.Windows.Forms.Button
    Friend WithEvents btnClear_ini As System.Windows.Forms.Button
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents btnIni_clear_xml_files As System.Windows.Forms.Button
    Friend WithEvents chkDbg_setting As System.Windows.Forms.CheckBox
    Friend WithEvents lblDbg_setting As System.Windows.Forms.Label
End Class
